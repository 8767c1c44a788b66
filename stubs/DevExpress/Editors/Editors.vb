' Stand-in for DevExpress (XtraEditors: the value editors), written from the program's use.
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    ' Shared work of the editors: Properties appearance, focus colour, Enter moving on.
    Friend Module EditorCommon
        Friend Sub ApplyLook(c As Control, p As RepositoryItem, focused As Boolean, defaultBack As Color)
            p.Appearance.ApplyTo(c, False)
            Dim back = If(p.Appearance.Options.UseBackColor AndAlso Not p.Appearance.BackColor.IsEmpty, p.Appearance.BackColor, defaultBack)
            If Not c.Enabled AndAlso p.AppearanceDisabled.Options.UseBackColor Then back = p.AppearanceDisabled.BackColor
            If p.ReadOnly AndAlso p.AppearanceReadOnly.Options.UseBackColor Then back = p.AppearanceReadOnly.BackColor
            If focused AndAlso p.AppearanceFocused.Options.UseBackColor AndAlso Not p.AppearanceFocused.BackColor.IsEmpty Then back = p.AppearanceFocused.BackColor
            If Not back.IsEmpty Then c.BackColor = back
            If Not c.Enabled AndAlso p.AppearanceDisabled.Options.UseForeColor Then c.ForeColor = p.AppearanceDisabled.ForeColor
        End Sub
        Friend Function MoveOnEnter(c As Control, e As KeyEventArgs, enabled As Boolean) As Boolean
            If Not enabled OrElse e.KeyCode <> Keys.Enter OrElse e.Modifiers <> Keys.None Then Return False
            Dim f = c.FindForm()
            If f IsNot Nothing Then f.SelectNextControl(c, True, True, True, True)
            e.Handled = True
            e.SuppressKeyPress = True
            Return True
        End Function
        ' Slots of a Simple or RegEx mask: "d" digit, "L" upper letter, "U" upper letter or digit, "a" letter or digit, "=x" literal x; Nothing if not a fixed template.
        Private Function MaskSlots(m As Mask.MaskProperties) As List(Of String)
            Dim em = m.EditMask
            If String.IsNullOrEmpty(em) Then Return Nothing
            Dim slots As New List(Of String)
            Dim i = 0
            If m.MaskType = Mask.MaskType.Simple Then
                While i < em.Length
                    Dim c = em(i)
                    If c = "\"c AndAlso i + 1 < em.Length Then
                        i += 1
                        slots.Add("=" & em(i))
                    ElseIf "09#".IndexOf(c) >= 0 Then
                        slots.Add("d")
                    ElseIf "L?".IndexOf(c) >= 0 Then
                        slots.Add("L")
                    ElseIf "AaC&".IndexOf(c) >= 0 Then
                        slots.Add("a")
                    ElseIf "<>|".IndexOf(c) < 0 Then
                        slots.Add("=" & c)
                    End If
                    i += 1
                End While
            ElseIf m.MaskType = Mask.MaskType.RegEx Then
                While i < em.Length
                    If em.Substring(i).StartsWith("\d") Then
                        slots.Add("d") : i += 2
                    ElseIf em.Substring(i).StartsWith("\p{Lu}") Then
                        slots.Add("L") : i += 6
                    ElseIf em(i) = "\"c AndAlso i + 1 < em.Length Then
                        slots.Add("=" & em(i + 1)) : i += 2
                    ElseIf em(i) = "["c AndAlso em.IndexOf("]"c, i) > i Then
                        Dim cls = em.Substring(i, em.IndexOf("]"c, i) - i)
                        slots.Add(If(cls.Contains("A-Z") AndAlso Not cls.Contains("a-z"), "U", "a")) : i += cls.Length + 1
                    ElseIf "{}*+?()|^$.".IndexOf(em(i)) >= 0 Then
                        Return Nothing
                    Else
                        slots.Add("=" & em(i)) : i += 1
                    End If
                End While
            Else
                Return Nothing
            End If
            Return slots
        End Function
        ' Puts the mask's literals into text typed without them (as the mask would have shown it).
        Friend Function ApplyMask(m As Mask.MaskProperties, text As String) As String
            Dim slots = MaskSlots(m)
            If slots Is Nothing OrElse text = "" Then Return text
            Dim raw = text.Where(Function(c) Char.IsLetterOrDigit(c)).ToArray()
            If raw.Length <> slots.Where(Function(x) Not x.StartsWith("=")).Count() Then Return text
            Dim sb As New System.Text.StringBuilder
            Dim k = 0
            For Each sl In slots
                If sl.StartsWith("=") Then
                    sb.Append(sl.Substring(1))
                    Continue For
                End If
                Dim c = raw(k)
                k += 1
                If sl = "d" AndAlso Not Char.IsDigit(c) Then Return text
                If sl = "L" AndAlso Not Char.IsLetter(c) Then Return text
                If sl = "L" OrElse sl = "U" Then c = Char.ToUpper(c)
                sb.Append(c)
            Next
            Return sb.ToString()
        End Function
        Friend Function ParseDecimal(s As String, ByRef d As Decimal) As Boolean
            s = s.Trim()
            If s = "" Then Return False
            Dim t = s.Replace(CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol, "").Replace("%", "").Trim()
            Return Decimal.TryParse(t, NumberStyles.Any, CultureInfo.CurrentCulture, d)
        End Function
    End Module

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    ' Text editor: EditValue is the text; subclasses parse and format other values.
    Public Class TextEdit
        Inherits TextBox
        Private ReadOnly _props As RepositoryItem
        Private _editValue As Object
        Private _updating As Boolean
        Private _focused As Boolean
        Private _dropButton As Button
        Public Event EditValueChanged As EventHandler
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            _props = CreateProperties()
            AddHandler _props.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub
        Protected Overridable Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function
        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(_props, RepositoryItemTextEdit)
            End Get
        End Property
        Protected ReadOnly Property Settings As RepositoryItem
            Get
                Return _props
            End Get
        End Property
        Public Property EnterMoveNextControl As Boolean
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                SetEditValueCore(value)
            End Set
        End Property
        Protected Sub SetEditValueCore(value As Object)
            value = NormalizeValue(value)
            Dim changed = Not RepositoryItemLookUpEdit.SameValue(value, _editValue) OrElse (value Is Nothing) <> (_editValue Is Nothing)
            _editValue = value
            ShowValue()
            If changed Then OnEditValueChanged(EventArgs.Empty)
        End Sub
        Protected Overridable Function NormalizeValue(value As Object) As Object
            Return value
        End Function
        ' Text shown for the current value.
        Protected Overridable Function FormatValue(value As Object) As String
            Return Properties.GetDisplayText(value)
        End Function
        ' Value for typed text; False when the text is not (yet) a value.
        Protected Overridable Function ParseText(text As String, ByRef value As Object) As Boolean
            value = text
            Return True
        End Function
        Protected Sub ShowValue()
            _updating = True
            Try
                MyBase.Text = FormatValue(_editValue)
            Finally
                _updating = False
            End Try
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _updating AndAlso Properties.Mask.MaskType <> Mask.MaskType.None AndAlso ApplyMask(Properties.Mask, MyBase.Text) <> MyBase.Text Then
                _updating = True
                MyBase.Text = ApplyMask(Properties.Mask, MyBase.Text)
                _updating = False
                SelectionStart = TextLength
            End If
            If Not _updating Then
                Dim v As Object = Nothing
                If ParseText(MyBase.Text, v) AndAlso Not (RepositoryItemLookUpEdit.SameValue(v, _editValue) AndAlso (v Is Nothing) = (_editValue Is Nothing)) Then
                    _editValue = v
                    MyBase.OnTextChanged(e)
                    OnEditValueChanged(EventArgs.Empty)
                    Return
                End If
            End If
            MyBase.OnTextChanged(e)
        End Sub
        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            _props.RaiseEditValueChanged(Me, e)
        End Sub
        Protected Overridable Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            Dim p = Properties
            ' A MaxLength of 0 gives the TextBox limit of 32767 characters in this stub. In
            ' DevExpress, 0 means the length is not limited.
            MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            CharacterCasing = p.CharacterCasing
            PasswordChar = p.PasswordChar
            Dim style = TryCast(_props, RepositoryItemButtonEdit)
            [ReadOnly] = p.ReadOnly OrElse (style IsNot Nothing AndAlso style.TextEditStyle <> TextEditStyles.Standard)
            If p.Appearance.Options.UseTextOptions AndAlso p.Appearance.TextOptions.HAlignment <> HorzAlignment.Default Then TextAlign = p.Appearance.TextOptions.ToHorizontalAlignment()
            ApplyLook(Me, p, _focused, SystemColors.Window)
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            OnPropertiesChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            ApplyLook(Me, _props, _focused, SystemColors.Window)
        End Sub
        Protected Overrides Sub OnEnter(e As EventArgs)
            _focused = True
            ApplyLook(Me, _props, True, SystemColors.Window)
            MyBase.OnEnter(e)
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            _focused = False
            ApplyLook(Me, _props, False, SystemColors.Window)
            MyBase.OnLeave(e)
        End Sub
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            ShowValue()
            MyBase.OnValidating(e)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If Not Multiline AndAlso MoveOnEnter(Me, e, EnterMoveNextControl) Then Return
            MyBase.OnKeyDown(e)
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            _props.RaiseKeyPress(Me, e)
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            _props.RaiseClick(Me, e)
        End Sub
        ' A small button at the right edge (combo arrow, ellipsis) for the editors that have one.
        Protected Sub AddDropButton(caption As String)
            If _dropButton IsNot Nothing Then Return
            _dropButton = New Button With {.Text = caption, .Width = 18, .TabStop = False, .FlatStyle = FlatStyle.Flat, .Cursor = Cursors.Default, .Font = New Font(FontFamily.GenericSansSerif, 6.0!)}
            _dropButton.FlatAppearance.BorderSize = 0
            AddHandler _dropButton.Click, Sub() If Enabled AndAlso Not Properties.ReadOnly Then OnDropButtonClick()
            Controls.Add(_dropButton)
        End Sub
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If _dropButton IsNot Nothing Then _dropButton.SetBounds(ClientSize.Width - _dropButton.Width, 0, _dropButton.Width, ClientSize.Height)
        End Sub
        Protected ReadOnly Property DropButton As Button
            Get
                Return _dropButton
            End Get
        End Property
        Protected Overridable Sub OnDropButtonClick()
        End Sub
        ' Shows a control under the editor until it closes.
        Protected Function ShowPopup(content As Control, closed As Action) As ToolStripDropDown
            Dim host = New ToolStripControlHost(content) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False, .Size = content.Size}
            Dim dd = New ToolStripDropDown With {.Padding = Padding.Empty}
            dd.Items.Add(host)
            AddHandler dd.Closed, Sub()
                                      If closed IsNot Nothing Then closed()
                                  End Sub
            dd.Show(Me, New Point(0, Height))
            content.Focus()
            Return dd
        End Function
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = ScrollBars.Vertical
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(Settings, RepositoryItemMemoEdit)
            End Get
        End Property
        Protected Overrides Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            MyBase.OnPropertiesChanged(sender, e)
            ScrollBars = Properties.ScrollBars
        End Sub
    End Class

    Public Class ButtonEdit
        Inherits TextEdit
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Public Sub New()
            AddDropButton("...")
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(Settings, RepositoryItemButtonEdit)
            End Get
        End Property
        Protected Overrides Sub OnDropButtonClick()
            Dim b = If(Properties.Buttons.Count > 0, Properties.Buttons(0), New EditorButton(ButtonPredefines.Glyph))
            Dim e = New ButtonPressedEventArgs(b)
            RaiseEvent ButtonPressed(Me, e)
            RaiseEvent ButtonClick(Me, e)
        End Sub
    End Class

    ' Numeric editor: Value is a Decimal, EditValue may be Nothing.
    Public Class CalcEdit
        Inherits TextEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCalcEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(Settings, RepositoryItemCalcEdit)
            End Get
        End Property
        ''' <summary>
        ''' CalcEdit gets no drop button in this stub and opens no calculator. DevExpress shows a
        ''' calculator in a drop-down.
        ''' </summary>
        Public Sub New()
            TextAlign = HorizontalAlignment.Right
        End Sub
        Public Property Value As Decimal
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) Then Return 0D
                Dim d As Decimal
                If TypeOf v Is String Then Return If(ParseDecimal(CStr(v), d), d, 0D)
                Return Convert.ToDecimal(v)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
        Protected Overrides Function NormalizeValue(value As Object) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return value
            Dim d As Decimal
            If TypeOf value Is String Then Return If(ParseDecimal(CStr(value), d), CObj(d), Nothing)
            Return Convert.ToDecimal(value)
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim p = MyBase.Properties
            Dim fmt = p.Mask.EditMask
            If p.DisplayFormat.FormatType <> FormatType.None AndAlso p.DisplayFormat.FormatString <> "" AndAlso Not p.Mask.UseMaskAsDisplayFormat Then Return p.DisplayFormat.GetDisplayText(value)
            If fmt = "" Then Return Convert.ToDecimal(value).ToString(CultureInfo.CurrentCulture)
            Try
                Return Convert.ToDecimal(value).ToString(fmt, CultureInfo.CurrentCulture)
            Catch ex As FormatException
                Return Convert.ToDecimal(value).ToString(CultureInfo.CurrentCulture)
            End Try
        End Function
        Protected Overrides Function ParseText(text As String, ByRef value As Object) As Boolean
            If text.Trim() = "" Then
                value = Nothing
                Return True
            End If
            Dim d As Decimal
            If Not ParseDecimal(text, d) Then Return False
            value = d
            Return True
        End Function
    End Class

    Public Class SpinEdit
        Inherits CalcEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemSpinEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(Settings, RepositoryItemSpinEdit)
            End Get
        End Property
        Protected Overrides Function NormalizeValue(value As Object) As Object
            value = MyBase.NormalizeValue(value)
            If TypeOf value Is Decimal AndAlso Properties.MaxValue > Properties.MinValue Then
                value = Math.Min(Math.Max(CDec(value), Properties.MinValue), Properties.MaxValue)
            End If
            Return value
        End Function
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) AndAlso Not Properties.ReadOnly Then
                ' In this stub, Up and Down always step the value by 1, and no spin buttons are
                ' drawn. In DevExpress the step comes from Properties.Increment, and spin buttons
                ' sit at the right edge.
                Value = Value + If(e.KeyCode = Keys.Up, 1D, -1D)
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

    ' Date editor: EditValue is Nothing or a Date; DateTime gives Date.MinValue when empty.
    Public Class DateEdit
        Inherits TextEdit
        Public Sub New()
            AddDropButton("▼")
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(Settings, RepositoryItemDateEdit)
            End Get
        End Property
        Public Property DateTime As Date
            Get
                Dim v = EditValue
                Return If(TypeOf v Is Date, CDate(v), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Protected Overridable ReadOnly Property DisplayFormatString As String
            Get
                Return RepositoryItemDateEdit.DateFormat(MyBase.Properties.Mask.EditMask)
            End Get
        End Property
        Protected Overrides Function NormalizeValue(value As Object) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            If TypeOf value Is Date Then Return value
            Dim d As Date
            If TypeOf value Is String Then Return If(TryParseDate(CStr(value), d), CObj(d), Nothing)
            Return Convert.ToDateTime(value)
        End Function
        Protected Function TryParseDate(s As String, ByRef d As Date) As Boolean
            s = s.Trim()
            If s = "" Then Return False
            Return Date.TryParseExact(s, DisplayFormatString, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d) OrElse
                Date.TryParseExact(s, {"dd/MM/yyyy", "d/M/yyyy", "dd/MM/yy", "ddMMyyyy", "dd/MM/yyyy HH:mm", "dd/MM/yyyy HH:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d)
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToString(DisplayFormatString, CultureInfo.CurrentCulture)
            Return ""
        End Function
        Protected Overrides Function ParseText(text As String, ByRef value As Object) As Boolean
            If text.Trim() = "" Then
                value = Nothing
                Return True
            End If
            Dim d As Date
            If Not TryParseDate(text, d) Then Return False
            value = d
            Return True
        End Function
        Protected Overrides Sub OnDropButtonClick()
            Dim cal = New MonthCalendar With {.MaxSelectionCount = 1}
            If TypeOf EditValue Is Date Then cal.SetDate(CDate(EditValue))
            cal.Size = cal.SingleMonthSize
            Dim dd As ToolStripDropDown = Nothing
            AddHandler cal.DateSelected, Sub(s, e)
                                             EditValue = e.Start.Date
                                             dd.Close()
                                         End Sub
            dd = ShowPopup(cal, Nothing)
            dd.Items(0).Size = cal.SingleMonthSize + New Size(0, 24)
        End Sub
    End Class

    ' Time editor: Time and EditValue are Dates whose time part counts.
    Public Class TimeEdit
        Inherits DateEdit
        Public Sub New()
            ' TimeEdit shows no spin buttons in this stub, and Up or Down do not change the time.
            ' In DevExpress, TimeEdit has spin buttons that step the part of the time under the
            ' caret.
            DropButton.Visible = False
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTimeEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(Settings, RepositoryItemTimeEdit)
            End Get
        End Property
        Public Property Time As Date
            Get
                Return DateTime
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Protected Overrides ReadOnly Property DisplayFormatString As String
            Get
                Dim m = Properties.Mask.EditMask
                Return If(m = "t", "HH:mm", If(String.IsNullOrEmpty(m) OrElse m.Length = 1, "HH:mm:ss", m))
            End Get
        End Property
        Protected Overrides Sub OnDropButtonClick()
        End Sub
    End Class

    Public Class ColorEdit
        Inherits TextEdit
        Public Sub New()
            AddDropButton("...")
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemColorEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemColorEdit
            Get
                Return DirectCast(Settings, RepositoryItemColorEdit)
            End Get
        End Property
        Public Property Color As Color
            Get
                Return If(TypeOf EditValue Is Color, CType(EditValue, Color), Color.Empty)
            End Get
            Set(value As Color)
                EditValue = value
            End Set
        End Property
        Protected Overrides Function NormalizeValue(value As Object) As Object
            If TypeOf value Is String Then
                Dim c As Object = Nothing
                Return If(ParseText(CStr(value), c), c, Nothing)
            End If
            Return If(value Is Nothing OrElse IsDBNull(value), Color.Empty, value)
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            If Not TypeOf value Is Color OrElse CType(value, Color).IsEmpty Then Return ""
            Dim c = CType(value, Color)
            Return If(c.IsNamedColor, c.Name, String.Format("{0}, {1}, {2}", c.R, c.G, c.B))
        End Function
        Protected Overrides Function ParseText(text As String, ByRef value As Object) As Boolean
            Dim parts = text.Split(","c)
            Dim r, g, b As Integer
            If parts.Length = 3 AndAlso Integer.TryParse(parts(0), r) AndAlso Integer.TryParse(parts(1), g) AndAlso Integer.TryParse(parts(2), b) Then
                value = Color.FromArgb(r And 255, g And 255, b And 255)
                Return True
            End If
            Dim c = Color.FromName(text.Trim())
            If Not c.IsKnownColor Then Return False
            value = c
            Return True
        End Function
        Protected Overrides Sub OnDropButtonClick()
            ' The standard Windows colour dialog opens in this stub. DevExpress opens its own
            ' drop-down colour palette under the editor.
            Using dlg As New ColorDialog With {.Color = Color, .FullOpen = Properties.ShowCustomColors}
                If dlg.ShowDialog(Me) = DialogResult.OK Then Color = dlg.Color
            End Using
        End Sub
    End Class

    ' Checked list in a drop-down; EditValue is the checked values joined by SeparatorChar.
    Public Class CheckedComboBoxEdit
        Inherits TextEdit
        Public Sub New()
            AddDropButton("▼")
            [ReadOnly] = True
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCheckedComboBoxEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return DirectCast(Settings, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property
        Protected Overrides Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            MyBase.OnPropertiesChanged(sender, e)
            [ReadOnly] = True
        End Sub
        Protected Overrides Function NormalizeValue(value As Object) As Object
            Dim parts = Convert.ToString(If(IsDBNull(value), "", value)).Split(Properties.SeparatorChar).Select(Function(s) s.Trim()).ToList()
            For Each it In Properties.Items
                it.CheckState = If(parts.Contains(Convert.ToString(it.Value).Trim()), CheckState.Checked, CheckState.Unchecked)
            Next
            Return CheckedText()
        End Function
        Private Function CheckedText() As String
            Return String.Join(Properties.SeparatorChar & " ", Properties.Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) Convert.ToString(i.Value)))
        End Function
        Protected Overrides Function ParseText(text As String, ByRef value As Object) As Boolean
            Return False
        End Function
        Public Sub SetEditValue(value As Object)
            EditValue = value
        End Sub
        Protected Overrides Sub OnDropButtonClick()
            Dim list = New CheckedListBox With {.CheckOnClick = True, .Font = Font, .Width = Math.Max(Width, Properties.PopupFormMinSize.Width), .IntegralHeight = False}
            list.Height = Math.Max(Math.Min(Properties.Items.Count, 12) * list.ItemHeight + 6, Properties.PopupFormMinSize.Height)
            For Each it In Properties.Items
                list.Items.Add(it, it.CheckState = CheckState.Checked)
            Next
            ShowPopup(list, Sub()
                                For i = 0 To list.Items.Count - 1
                                    DirectCast(list.Items(i), CheckedListBoxItem).CheckState = If(list.GetItemChecked(i), CheckState.Checked, CheckState.Unchecked)
                                Next
                                EditValue = CheckedText()
                            End Sub)
        End Sub
    End Class

    ' Text editor with a drop-down list of Properties.Items; EditValue is the chosen item (or typed text).
    Public Class ComboBoxEdit
        Inherits TextEdit
        Private _index As Integer = -1
        Private _settingIndex As Boolean
        Private _popup As ToolStripDropDown
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            AddDropButton("▼")
            AddHandler Properties.Items.Changed, Sub() _index = FindIndex(EditValue)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(Settings, RepositoryItemComboBox)
            End Get
        End Property
        Protected Overridable Function ItemValue(item As Object) As Object
            Return item
        End Function
        Private Function FindIndex(value As Object) As Integer
            If value Is Nothing Then Return -1
            For i = 0 To Properties.Items.Count - 1
                If RepositoryItemLookUpEdit.SameValue(ItemValue(Properties.Items(i)), value) Then Return i
            Next
            Return -1
        End Function
        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then value = -1
                If value = _index Then Return
                _index = value
                _settingIndex = True
                Try
                    EditValue = If(value < 0, Nothing, ItemValue(Properties.Items(value)))
                Finally
                    _settingIndex = False
                End Try
                OnSelectedIndexChanged(EventArgs.Empty)
            End Set
        End Property
        Public Property SelectedItem As Object
            Get
                Return If(_index < 0, Nothing, Properties.Items(_index))
            End Get
            Set(value As Object)
                SelectedIndex = Properties.Items.IndexOf(value)
            End Set
        End Property
        Protected Overridable Sub OnSelectedIndexChanged(e As EventArgs)
            RaiseEvent SelectedIndexChanged(Me, e)
            Properties.RaiseSelectedIndexChanged(Me, e)
        End Sub
        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            Dim idx = If(_settingIndex, _index, FindIndex(EditValue))
            Dim moved = idx <> _index
            _index = idx
            MyBase.OnEditValueChanged(e)
            If moved Then OnSelectedIndexChanged(EventArgs.Empty)
        End Sub
        Protected Overrides Function ParseText(text As String, ByRef value As Object) As Boolean
            For Each it In Properties.Items
                If String.Equals(Properties.GetDisplayText(ItemValue(it)), text) Then
                    value = ItemValue(it)
                    Return True
                End If
            Next
            value = If(text = "", Nothing, text)
            Return True
        End Function
        Private ReadOnly Property ListOnly As Boolean
            Get
                Return Properties.TextEditStyle <> TextEditStyles.Standard
            End Get
        End Property
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If Not Properties.ReadOnly AndAlso (e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down)) Then
                OnDropButtonClick()
                e.Handled = True
            ElseIf Not Properties.ReadOnly AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) AndAlso Properties.Items.Count > 0 Then
                SelectedIndex = Math.Min(Math.Max(_index + If(e.KeyCode = Keys.Up, -1, 1), 0), Properties.Items.Count - 1)
                e.Handled = True
            Else
                MyBase.OnKeyDown(e)
            End If
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Not ListOnly OrElse Properties.ReadOnly OrElse Char.IsControl(e.KeyChar) Then Return
            Dim n = Properties.Items.Count
            For k = 1 To n
                Dim i = (_index + k) Mod n
                If Properties.GetDisplayText(ItemValue(Properties.Items(i))).StartsWith(e.KeyChar.ToString(), StringComparison.CurrentCultureIgnoreCase) Then
                    SelectedIndex = i
                    Exit For
                End If
            Next
            e.Handled = True
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If ListOnly AndAlso e.Button = MouseButtons.Left AndAlso Enabled AndAlso Not Properties.ReadOnly Then OnDropButtonClick()
        End Sub
        Protected Overrides Sub OnDropButtonClick()
            If _popup IsNot Nothing AndAlso _popup.Visible Then
                _popup.Close()
                Return
            End If
            Dim list = New ListBox With {.IntegralHeight = False, .Font = Font, .BorderStyle = System.Windows.Forms.BorderStyle.None}
            For Each it In Properties.Items
                list.Items.Add(Properties.GetDisplayText(ItemValue(it)))
            Next
            list.Size = New Size(Width, Math.Max(1, Math.Min(Properties.Items.Count, 12)) * list.ItemHeight + 4)
            If _index < list.Items.Count Then list.SelectedIndex = _index
            Dim pick = Sub()
                           Dim i = list.SelectedIndex
                           _popup.Close()
                           If i >= 0 Then SelectedIndex = i
                       End Sub
            AddHandler list.MouseClick, Sub() pick()
            AddHandler list.KeyDown, Sub(s, ke) If ke.KeyCode = Keys.Enter Then pick()
            _popup = ShowPopup(list, Nothing)
        End Sub
    End Class

    ' Items are ImageComboBoxItems; EditValue is the chosen item's Value, the text its Description.
    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemImageComboBox
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return DirectCast(Settings, RepositoryItemImageComboBox)
            End Get
        End Property
        Protected Overrides Function ItemValue(item As Object) As Object
            Dim it = TryCast(item, ImageComboBoxItem)
            Return If(it Is Nothing, item, it.Value)
        End Function
    End Class

    ' Lists the rows of Properties.DataSource by DisplayMember; EditValue is the chosen row's ValueMember.
    Public Class LookUpEdit
        Inherits ComboBox
        Private ReadOnly _props As RepositoryItemLookUpEdit
        Private _editValue As Object
        Private _rows As New List(Of Object)
        Private _list As IBindingList
        Private _dirty As Boolean = True
        Private _updating As Boolean
        Private _focused As Boolean
        Public Event EditValueChanged As EventHandler
        Public Sub New()
            _props = New RepositoryItemLookUpEdit
            AddHandler _props.PropertiesChanged, AddressOf OnPropertiesChanged
            ' In this stub the drop-down is a plain list with only each row's DisplayMember text.
            ' A DevExpress LookUpEdit shows a popup grid with the columns set in
            ' Properties.Columns, with headers.
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return _props
            End Get
        End Property
        Public Property EnterMoveNextControl As Boolean
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                Dim changed = Not (RepositoryItemLookUpEdit.SameValue(value, _editValue) AndAlso (value Is Nothing) = (_editValue Is Nothing))
                _editValue = value
                ShowValue()
                If changed Then OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property
        Public Property ItemIndex As Integer
            Get
                EnsureItems()
                Return SelectedIndex
            End Get
            Set(value As Integer)
                EnsureItems()
                If value < 0 OrElse value >= _rows.Count Then
                    EditValue = Nothing
                Else
                    EditValue = RepositoryItemLookUpEdit.GetField(_rows(value), _props.ValueMember)
                End If
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                EnsureItems()
                Return If(SelectedIndex >= 0, MyBase.Text, "")
            End Get
            Set(value As String)
                If _updating OrElse _rows Is Nothing Then
                    MyBase.Text = value
                    Return
                End If
                EnsureItems()
                For i = 0 To _rows.Count - 1
                    If String.Equals(Convert.ToString(Items(i)), value) Then
                        ItemIndex = i
                        Return
                    End If
                Next
                EditValue = Nothing
            End Set
        End Property
        Public Function GetColumnValue(fieldName As String) As Object
            Return RepositoryItemLookUpEdit.GetField(_props.GetRowByKeyValue(_editValue), fieldName)
        End Function
        Private Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            Dim l = TryCast(_props.GetList(), IBindingList)
            If l IsNot _list Then
                If _list IsNot Nothing Then RemoveHandler _list.ListChanged, AddressOf OnListChanged
                _list = l
                If _list IsNot Nothing Then AddHandler _list.ListChanged, AddressOf OnListChanged
            End If
            _dirty = True
            EnsureItems()
            ApplyLook(Me, _props, _focused, SystemColors.Window)
        End Sub
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If _dirty Then Return
            _dirty = True
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf EnsureItems))
        End Sub
        Private Sub EnsureItems()
            If Not _dirty Then Return
            _dirty = False
            _rows.Clear()
            Dim list = _props.GetList()
            If list IsNot Nothing Then
                For Each r In list
                    _rows.Add(r)
                Next
            End If
            _updating = True
            BeginUpdate()
            Try
                Items.Clear()
                For Each r In _rows
                    Items.Add(Convert.ToString(RepositoryItemLookUpEdit.GetField(r, _props.DisplayMember)))
                Next
            Finally
                EndUpdate()
                _updating = False
            End Try
            ShowValue()
        End Sub
        Private Sub ShowValue()
            EnsureItems()
            Dim idx = -1
            If _editValue IsNot Nothing AndAlso Not IsDBNull(_editValue) Then
                For i = 0 To _rows.Count - 1
                    If RepositoryItemLookUpEdit.SameValue(RepositoryItemLookUpEdit.GetField(_rows(i), _props.ValueMember), _editValue) Then idx = i : Exit For
                Next
            End If
            _updating = True
            Try
                If SelectedIndex <> idx Then SelectedIndex = idx
            Finally
                _updating = False
            End Try
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Not _updating AndAlso SelectedIndex >= 0 AndAlso SelectedIndex < _rows.Count Then
                Dim v = RepositoryItemLookUpEdit.GetField(_rows(SelectedIndex), _props.ValueMember)
                If Not RepositoryItemLookUpEdit.SameValue(v, _editValue) Then
                    _editValue = v
                    OnEditValueChanged(EventArgs.Empty)
                End If
            End If
            MyBase.OnSelectedIndexChanged(e)
        End Sub
        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            _props.RaiseEditValueChanged(Me, e)
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            EnsureItems()
        End Sub
        Protected Overrides Sub OnDropDown(e As EventArgs)
            EnsureItems()
            If _props.ReadOnly Then BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
            MyBase.OnDropDown(e)
        End Sub
        Protected Overrides Sub OnEnter(e As EventArgs)
            _focused = True
            ApplyLook(Me, _props, True, SystemColors.Window)
            MyBase.OnEnter(e)
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            _focused = False
            ApplyLook(Me, _props, False, SystemColors.Window)
            MyBase.OnLeave(e)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If Not DroppedDown AndAlso MoveOnEnter(Me, e, EnterMoveNextControl) Then Return
            If e.KeyCode = Keys.Delete AndAlso Not _props.ReadOnly Then EditValue = Nothing : e.Handled = True : Return
            If _props.ReadOnly AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then e.Handled = True : Return
            MyBase.OnKeyDown(e)
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            _props.RaiseKeyPress(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' SearchLookUpEdit behaves exactly like LookUpEdit in this stub. In DevExpress its popup is a
    ''' grid with a search box that filters the rows.
    ''' </summary>
    Public Class SearchLookUpEdit
        Inherits LookUpEdit
    End Class

    ' Check box; EditValue is Checked.
    Public Class CheckEdit
        Inherits CheckBox
        Private ReadOnly _props As New RepositoryItemCheckEdit
        Public Event EditValueChanged As EventHandler
        Public Sub New()
            AddHandler _props.PropertiesChanged, AddressOf OnPropertiesChanged
        End Sub
        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _props
            End Get
        End Property
        Public Property EnterMoveNextControl As Boolean
        ''' <summary>
        ''' EditValue is always the Boolean Checked in this stub, and setting it converts with
        ''' CBool. In DevExpress, EditValue is Properties.ValueChecked, ValueUnchecked or
        ''' ValueGrayed, and a value is compared against those.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = Not (value Is Nothing OrElse IsDBNull(value)) AndAlso CBool(value)
            End Set
        End Property
        Private Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            If _props.Caption <> MyBase.Text AndAlso _props.Caption <> "" Then MyBase.Text = _props.Caption
            AutoCheck = Not _props.ReadOnly
            _props.Appearance.ApplyTo(Me)
        End Sub
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            _props.RaiseCheckedChanged(Me, e)
            RaiseEvent EditValueChanged(Me, e)
            _props.RaiseEditValueChanged(Me, e)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If MoveOnEnter(Me, e, EnterMoveNextControl) Then Return
            MyBase.OnKeyDown(e)
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            _props.RaiseKeyPress(Me, e)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.ViewInfo
    Public Class BaseEditViewInfo
    End Class
End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider
    ''' <summary>
    ''' DXValidationProvider has no members in this stub, so no validation rules are set or checked.
    ''' In DevExpress it validates editors against the rules assigned to them.
    ''' </summary>
    Public Class DXValidationProvider
        Inherits Component
    End Class
End Namespace

Namespace DevExpress.XtraEditors.DXValidator
    Public Class ValidationRuleBase
    End Class
End Namespace
