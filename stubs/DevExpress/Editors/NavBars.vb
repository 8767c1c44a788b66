' Stand-in for DevExpress (XtraNavBar, XtraBars), written from the program's use.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraNavBar
    Public Enum NavPaneState
        Expanded
        Collapsed
    End Enum

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
        Public ReadOnly Property Link As NavBarItemLink
    End Class
    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarItem
        Inherits DxComponent
        Private _caption As String = ""
        Private _visible As Boolean = True
        Friend Owner As NavBarControl
        Public Event LinkClicked As NavBarLinkEventHandler
        ''' <summary>
        ''' Never read by LayoutLinks: links are always flat blue text, whatever this appearance
        ''' holds, while DevExpress paints links with it.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Name As String = ""
        Public Property SmallImageIndex As Integer = -1
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                If Owner IsNot Nothing Then Owner.LayoutLinks()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.LayoutLinks()
            End Set
        End Property
        Friend Sub RaiseLinkClicked(link As NavBarItemLink)
            RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavBarItem
        Public Property Group As NavBarGroup
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
    End Class

    Public Class NavBarItemLinkCollection
        Inherits Collection(Of NavBarItemLink)
        Private ReadOnly _group As NavBarGroup
        Friend Sub New(group As NavBarGroup)
            _group = group
        End Sub
        Public Sub AddRange(links As NavBarItemLink())
            For Each l In links
                Add(l)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarItemLink)
            item.Group = _group
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class NavBarGroup
        Inherits DxComponent
        Public Sub New()
            ItemLinks = New NavBarItemLinkCollection(Me)
        End Sub
        Public Property Caption As String = ""
        Public Property Expanded As Boolean
        Public Property Name As String = ""
        Public ReadOnly Property ItemLinks As NavBarItemLinkCollection
    End Class

    Public Class NavBarGroupCollection
        Inherits Collection(Of NavBarGroup)
        Public Sub AddRange(groups As NavBarGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class NavBarItemCollection
        Inherits Collection(Of NavBarItem)
        Public Sub AddRange(items As NavBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class NavPaneOptions
        Public Property ExpandedWidth As Integer
        Public Property NavPaneState As NavPaneState
    End Class

    ' Group headers with their item links below; a collapsed pane opens to ExpandedWidth when its header is clicked.
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize
        Private _borderStyle As BorderStyles
        Private _initializing As Boolean
        Private _collapsedWidth As Integer
        Public Sub New()
            AutoScroll = True
        End Sub
        Public ReadOnly Property Groups As New NavBarGroupCollection
        Public ReadOnly Property Items As New NavBarItemCollection
        Public ReadOnly Property OptionsNavPane As New NavPaneOptions
        ''' <summary>
        ''' Setting ActiveGroup in code is a plain store and does not lay the control out again.
        ''' LayoutLinks lists every group with its links, while DevExpress's navigation pane shows
        ''' only the active group's links.
        ''' </summary>
        Public Property ActiveGroup As NavBarGroup
        Public Property SmallImages As Object
        ''' <summary>
        ''' Kept but never read here: link pictures come only from SmallImages through
        ''' SmallImageIndex, while DevExpress draws large icons from LargeImages.
        ''' </summary>
        Public Property LargeImages As Object
        Public Property ContentButtonHint As Object
        ''' <summary>
        ''' The chosen view or skin is stored and never read; this control always draws groups and
        ''' links as buttons on a panel.
        ''' </summary>
        Public Property View As ViewInfo.BaseViewInfoRegistrator
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                ' Every value but NoBorder gives a single-line border in this stub, while
                ' DevExpress paints each border style differently.
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            LayoutLinks()
        End Sub
        Private ReadOnly Property Collapsed As Boolean
            Get
                Return OptionsNavPane.NavPaneState = NavPaneState.Collapsed
            End Get
        End Property
        Friend Sub LayoutLinks()
            If _initializing Then Return
            For Each i In Items
                i.Owner = Me
            Next
            SuspendLayout()
            Dim old = Controls.Cast(Of Control)().ToList()
            Controls.Clear()
            For Each c In old
                c.Dispose()
            Next
            Dim added As New List(Of Control)
            Dim images = ImageCollection.ToImageList(SmallImages)
            For Each g In Groups
                Dim header = New Button With {.Text = g.Caption, .Height = 26, .Dock = DockStyle.Top, .TextAlign = ContentAlignment.MiddleLeft, .Tag = g}
                AddHandler header.Click, AddressOf OnHeaderClick
                added.Add(header)
                If Collapsed Then Continue For
                ' Group.Expanded is not consulted, so a group whose Expanded is False still lists
                ' its links, unlike DevExpress, which hides them.
                For Each l In g.ItemLinks
                    If Not l.Item.Visible Then Continue For
                    Dim link = New Button With {.Text = l.Item.Caption, .Height = 24, .Dock = DockStyle.Top, .FlatStyle = FlatStyle.Flat, .ForeColor = Color.Blue, .TextAlign = ContentAlignment.MiddleLeft, .Tag = l, .Cursor = Cursors.Hand, .AutoEllipsis = True}
                    link.FlatAppearance.BorderSize = 0
                    If images IsNot Nothing AndAlso l.Item.SmallImageIndex >= 0 AndAlso l.Item.SmallImageIndex < images.Images.Count Then
                        link.Image = images.Images(l.Item.SmallImageIndex)
                        link.ImageAlign = ContentAlignment.MiddleLeft
                        link.TextImageRelation = TextImageRelation.ImageBeforeText
                    End If
                    Dim thisLink = l
                    AddHandler link.Click, Sub() thisLink.Item.RaiseLinkClicked(thisLink)
                    added.Add(link)
                Next
            Next
            added.Reverse()
            Controls.AddRange(added.ToArray())
            ResumeLayout()
        End Sub
        Private Sub OnHeaderClick(sender As Object, e As EventArgs)
            ActiveGroup = DirectCast(DirectCast(sender, Control).Tag, NavBarGroup)
            If OptionsNavPane.ExpandedWidth <= 0 Then Return
            If Collapsed Then
                _collapsedWidth = Width
                OptionsNavPane.NavPaneState = NavPaneState.Expanded
                Width = OptionsNavPane.ExpandedWidth
            ElseIf _collapsedWidth > 0 Then
                OptionsNavPane.NavPaneState = NavPaneState.Collapsed
                Width = _collapsedWidth
            End If
            LayoutLinks()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo
    Public Class BaseViewInfoRegistrator
    End Class
    Public Class StandardSkinNavigationPaneViewInfoRegistrator
        Inherits BaseViewInfoRegistrator
        Public Sub New(skinName As String)
            Me.SkinName = skinName
        End Sub
        Public ReadOnly Property SkinName As String
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum
    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class
    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItem
        Inherits DxComponent
        Public Event ItemClick As ItemClickEventHandler
        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        ''' <summary>
        ''' With Check, DevExpress toggles the button's Down state on each click; this class has no
        ''' Down state, and PerformClick only raises ItemClick.
        ''' </summary>
        Public Property ButtonStyle As BarButtonStyle
        Public Property PaintStyle As BarItemPaintStyle
        Public Property RibbonStyle As Ribbon.RibbonItemStyles
    End Class

    Public Class RibbonGalleryBarItem
        Inherits BarItem
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Class RibbonPageGroup
        Inherits DxComponent
        Public Property KeyTip As String = ""
        Public Property Name As String = ""
    End Class
End Namespace
