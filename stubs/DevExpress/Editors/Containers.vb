' Stand-in for DevExpress (XtraEditors buttons, labels, panels, splitter; XtraTab), written from the program's use.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors
    Public Class SimpleButton
        Inherits Button
        Private Shared ReadOnly _tips As New ToolTip
        Private _toolTip As String = ""
        Private _imageLocation As ImageLocation
        Public Sub New()
            AddHandler Appearance.Changed, Sub() ApplyAppearance()
            UseVisualStyleBackColor = True
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Private Sub ApplyAppearance()
            Appearance.ApplyTo(Me)
            If Appearance.Options.UseTextOptions AndAlso Appearance.TextOptions.HAlignment <> HorzAlignment.Default Then TextAlign = Appearance.TextOptions.ToContentAlignment()
        End Sub
        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                _tips.SetToolTip(Me, value)
            End Set
        End Property
        Public Property ImageLocation As ImageLocation
            Get
                Return _imageLocation
            End Get
            Set(value As ImageLocation)
                _imageLocation = value
                Select Case value
                    Case ImageLocation.TopCenter
                        ImageAlign = ContentAlignment.TopCenter
                        TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageLocation.BottomCenter
                        ImageAlign = ContentAlignment.BottomCenter
                        TextImageRelation = TextImageRelation.TextAboveImage
                    Case ImageLocation.MiddleLeft
                        ImageAlign = ContentAlignment.MiddleLeft
                        TextImageRelation = TextImageRelation.ImageBeforeText
                    Case ImageLocation.MiddleRight
                        ImageAlign = ContentAlignment.MiddleRight
                        TextImageRelation = TextImageRelation.TextBeforeImage
                    Case ImageLocation.TopLeft
                        ImageAlign = ContentAlignment.TopLeft
                        TextImageRelation = TextImageRelation.Overlay
                    Case Else
                        ImageAlign = ContentAlignment.MiddleCenter
                        TextImageRelation = TextImageRelation.ImageBeforeText
                End Select
                Invalidate()
            End Set
        End Property
        Private _down As Boolean
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _down = e.Button = MouseButtons.Left
            MyBase.OnMouseDown(e)
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _down = False
            MyBase.OnMouseUp(e)
        End Sub
        ' An image in the middle takes the whole face; the text is kept but not drawn.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim img = Image
            If _imageLocation <> ImageLocation.MiddleCenter OrElse img Is Nothing Then
                MyBase.OnPaint(e)
                Return
            End If
            ControlPaint.DrawButton(e.Graphics, ClientRectangle, If(_down, ButtonState.Pushed, If(Enabled, ButtonState.Normal, ButtonState.Inactive)))
            Dim x = (Width - img.Width) \ 2, y = (Height - img.Height) \ 2
            If Enabled Then e.Graphics.DrawImage(img, x, y, img.Width, img.Height) Else ControlPaint.DrawImageDisabled(e.Graphics, img, x, y, BackColor)
            If Focused AndAlso ShowFocusCues Then ControlPaint.DrawFocusRectangle(e.Graphics, Rectangle.Inflate(ClientRectangle, -4, -4))
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Private _autoSizeMode As LabelAutoSizeMode
        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub() ApplyAppearance()
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Private Sub ApplyAppearance()
            Appearance.ApplyTo(Me)
            If Appearance.Options.UseTextOptions Then TextAlign = Appearance.TextOptions.ToContentAlignment()
        End Sub
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                ' Vertical turns AutoSize off in this stub, so the label keeps its size. In
                ' DevExpress, Vertical keeps the width, wraps the text and grows the height to fit
                ' it.
                AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
            End Set
        End Property
    End Class

    ' Panel with a caption bar; children lie below the caption.
    Public Class GroupControl
        Inherits Panel
        Implements ISupportInitialize
        Private _showCaption As Boolean = True
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
            AddHandler AppearanceCaption.Changed, Sub() UpdateCaption()
            UpdateCaption()
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        ''' <summary>
        ''' LookAndFeel is kept but never read in this stub, so skin settings do not change how the
        ''' group is drawn. DevExpress paints the group with the chosen skin.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                UpdateCaption()
            End Set
        End Property
        Private ReadOnly Property CaptionFont As Font
            Get
                Return If(AppearanceCaption.Options.UseFont AndAlso AppearanceCaption.Font IsNot Nothing, AppearanceCaption.Font, Font)
            End Get
        End Property
        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return If(_showCaption, CaptionFont.Height + 6, 0)
            End Get
        End Property
        Private Sub UpdateCaption()
            Padding = New Padding(2, CaptionHeight + 2, 2, 2)
            Invalidate()
        End Sub
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            UpdateCaption()
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r = New Rectangle(0, 0, Width - 1, Height - 1)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
            If Not _showCaption OrElse Text = "" Then Return
            Dim cap = New Rectangle(0, 0, Width, CaptionHeight)
            Dim back = If(AppearanceCaption.Options.UseBackColor AndAlso Not AppearanceCaption.BackColor.IsEmpty, AppearanceCaption.BackColor, SystemColors.ControlLight)
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, cap)
            End Using
            e.Graphics.DrawRectangle(SystemPens.ControlDark, New Rectangle(0, 0, Width - 1, CaptionHeight))
            Dim fore = If(AppearanceCaption.Options.UseForeColor AndAlso Not AppearanceCaption.ForeColor.IsEmpty, AppearanceCaption.ForeColor, ForeColor)
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine
            If AppearanceCaption.TextOptions.HAlignment = HorzAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
            If AppearanceCaption.TextOptions.HAlignment = HorzAlignment.Far Then flags = flags Or TextFormatFlags.Right
            cap.Inflate(-4, 0)
            TextRenderer.DrawText(e.Graphics, Text, CaptionFont, cap, fore, flags)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            UpdateCaption()
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private _borderStyle As BorderStyles
        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, If(value = BorderStyles.Style3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum SplitFixedPanel
        None
        Panel1
        Panel2
    End Enum

    ' One side of a SplitContainerControl.
    Public Class SplitGroupPanel
        Inherits Panel
        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public Property MinSize As Integer
    End Class

    ' Two panels with a movable splitter; SplitterPosition is the size of the fixed panel.
    Public Class SplitContainerControl
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly _split As New SplitContainer With {.Dock = DockStyle.Fill}
        Private _position As Integer = -1
        Private _horizontal As Boolean = True
        Private _fixedPanel As SplitFixedPanel = SplitFixedPanel.Panel1
        Public Sub New()
            _split.Panel1.Controls.Add(Panel1)
            _split.Panel2.Controls.Add(Panel2)
            Controls.Add(_split)
            AddHandler _split.SplitterMoved, Sub() If Not _applying Then _position = CurrentPosition()
        End Sub
        Private _applying As Boolean
        Public ReadOnly Property Panel1 As New SplitGroupPanel
        Public ReadOnly Property Panel2 As New SplitGroupPanel
        Public Property Horizontal As Boolean
            Get
                Return _horizontal
            End Get
            Set(value As Boolean)
                _horizontal = value
                _split.Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
                ApplyPosition()
            End Set
        End Property
        Public Property FixedPanel As SplitFixedPanel
            Get
                Return _fixedPanel
            End Get
            Set(value As SplitFixedPanel)
                _fixedPanel = value
                _split.FixedPanel = CType(value, System.Windows.Forms.FixedPanel)
                ApplyPosition()
            End Set
        End Property
        Public Property SplitterPosition As Integer
            Get
                Return If(_position < 0, CurrentPosition(), _position)
            End Get
            Set(value As Integer)
                _position = value
                ApplyPosition()
            End Set
        End Property
        Private ReadOnly Property Extent As Integer
            Get
                Return If(_horizontal, _split.Width, _split.Height)
            End Get
        End Property
        Private Function CurrentPosition() As Integer
            Return If(_fixedPanel = SplitFixedPanel.Panel2, Extent - _split.SplitterDistance - _split.SplitterWidth, _split.SplitterDistance)
        End Function
        Private Sub ApplyPosition()
            Try
                ' In this stub only Panel1.MinSize reaches the SplitContainer, and only when it
                ' fits the current width or height. Panel2.MinSize is stored but never applied. In
                ' DevExpress, each panel's MinSize limits how far the splitter can move.
                If Panel1.MinSize > 0 AndAlso Panel1.MinSize < Extent - _split.SplitterWidth Then _split.Panel1MinSize = Panel1.MinSize
            Catch ex As Exception
            End Try
            If _position < 0 Then Return
            Dim d = If(_fixedPanel = SplitFixedPanel.Panel2, Extent - _position - _split.SplitterWidth, _position)
            If d < 0 OrElse d > Extent - _split.SplitterWidth Then Return
            _applying = True
            Try
                _split.SplitterDistance = d
            Catch ex As Exception
            Finally
                _applying = False
            End Try
        End Sub
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ApplyPosition()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyPosition()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        ''' <summary>
        ''' AppearancePage is stored but never applied in this stub, so the tab headers and pages
        ''' keep their WinForms look. In DevExpress, Header and PageClient style the tabs and the
        ''' page area of every page.
        ''' </summary>
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public Sub New()
            UseVisualStyleBackColor = True
            ' Only PageClient colours and font reach the page in this stub. Changes to
            ' Appearance.Header are ignored, whereas DevExpress uses them to style this page's tab
            ' header.
            AddHandler Appearance.PageClient.Changed, Sub() Appearance.PageClient.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New PageAppearance
    End Class
End Namespace
