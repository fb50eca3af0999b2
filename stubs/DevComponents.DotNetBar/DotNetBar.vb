' Stand-in for the DevComponents.DotNetBar ribbon library, which cannot be had here.
' Only the types and members that the editor's Main form uses, built on plain Windows Forms
' controls: every item shows itself through one control (View), whose Tag is the item.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        Office2007
    End Enum

    Public Enum eButtonStyle
        ImageAndText
    End Enum

    Public Enum eHotTrackingStyle
        Image
    End Enum

    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum

    Public Enum eBorderSide
        Bottom
    End Enum

    Public Enum eBorderType
        Etched
    End Enum

    Public Enum eHorizontalItemsAlignment
        Far
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    ''' <summary>
    ''' In this stub it is a plain Form with no ribbon-style caption or frame, unlike DotNetBar's
    ''' Office2007RibbonForm, which paints its own Office 2007 title bar and border.
    ''' </summary>
    Public Class Office2007RibbonForm
        Inherits Form
    End Class

    ''' <summary>The items of a ribbon, bar, menu or container: each item's control goes into the host.</summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)

        Private ReadOnly _Host As Control

        Friend Sub New(ByVal host As Control)
            _Host = host
        End Sub

        Public Sub AddRange(ByVal items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            If item.View IsNot Nothing Then _Host.Controls.Add(item.View)
        End Sub
    End Class

    Public Class BaseItem
        Inherits Component

        Friend ReadOnly View As Control
        Private _Name As String
        Private _Text As String
        Private _Visible As Boolean = True

        ''' <summary>An item with nothing to show.</summary>
        Public Sub New()
        End Sub

        Protected Sub New(ByVal view As Control)
            Me.View = view
            view.Tag = Me
        End Sub

        Public Property Name As String
            Get
                Return _Name
            End Get
            Set(ByVal value As String)
                _Name = value
                If View IsNot Nothing Then View.Name = value
            End Set
        End Property

        Public Property Text As String
            Get
                Return _Text
            End Get
            Set(ByVal value As String)
                _Text = value
                If View IsNot Nothing Then View.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _Visible
            End Get
            Set(ByVal value As Boolean)
                _Visible = value
                If View IsNot Nothing Then View.Visible = value
            End Set
        End Property

        Public Property CanCustomize As Boolean = True
    End Class

    Public Class ButtonItem
        Inherits BaseItem

        Private _Icon As Icon

        Public Event Click As EventHandler

        Public Sub New()
            MyBase.New(New Button With {.AutoSize = True, .TextImageRelation = TextImageRelation.ImageAboveText})
            AddHandler View.Click, Sub(sender, e) OnClick(e)
        End Sub

        Protected Overridable Sub OnClick(ByVal e As EventArgs)
            ' A button of the start button's menu closes the menu, as a menu entry does.
            Dim menu As ToolStripDropDown = TryCast(View.TopLevelControl, ToolStripDropDown)
            If menu IsNot Nothing Then menu.Close()
            RaiseEvent Click(Me, e)
        End Sub

        Public Property Image As Image
            Get
                Return CType(View, Button).Image
            End Get
            Set(ByVal value As Image)
                CType(View, Button).Image = value
            End Set
        End Property

        Public Property Icon As Icon
            Get
                Return _Icon
            End Get
            Set(ByVal value As Icon)
                _Icon = value
                If value IsNot Nothing Then Image = value.ToBitmap()
            End Set
        End Property

        ''' <summary>
        ''' These six are only stored and never read, so they change nothing on screen, while in
        ''' DotNetBar they set the button's layout, padding, group separator and colours.
        ''' </summary>
        Public Property ButtonStyle As eButtonStyle
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer
        Public Property SubItemsExpandWidth As Integer
        Public Property BeginGroup As Boolean
        Public Property ColorTable As eButtonColor
    End Class

    ''' <summary>A tab header of the ribbon; the checked tab shows its panel.</summary>
    Public Class RibbonTabItem
        Inherits ButtonItem

        Private _Checked As Boolean
        Private _Panel As RibbonPanel

        Public Property Checked As Boolean
            Get
                Return _Checked
            End Get
            Set(ByVal value As Boolean)
                _Checked = value
                If value AndAlso View.Parent IsNot Nothing Then
                    For Each header As Control In View.Parent.Controls
                        Dim other As RibbonTabItem = TryCast(header.Tag, RibbonTabItem)
                        If other IsNot Nothing AndAlso other IsNot Me Then other.Checked = False
                    Next
                End If
                ShowPanel()
            End Set
        End Property

        Public Property Panel As RibbonPanel
            Get
                Return _Panel
            End Get
            Set(ByVal value As RibbonPanel)
                _Panel = value
                ShowPanel()
            End Set
        End Property

        Private Sub ShowPanel()
            CType(View, Button).FlatStyle = If(_Checked, FlatStyle.Flat, FlatStyle.Standard)
            If _Panel IsNot Nothing Then _Panel.Visible = _Checked
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            Checked = True
            MyBase.OnClick(e)
        End Sub
    End Class

    ''' <summary>The application button: a click opens the menu of its item containers.</summary>
    Public Class Office2007StartButton
        Inherits ButtonItem

        Private ReadOnly _Menu As New ContextMenuStrip With {.ShowImageMargin = False}
        Private ReadOnly _MenuItems As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .FlowDirection = FlowDirection.TopDown}
        Private ReadOnly _MenuHost As New ToolStripControlHost(_MenuItems) With {.AutoSize = False}
        Public ReadOnly Property SubItems As New SubItemsCollection(_MenuItems)

        Public Sub New()
            _Menu.Items.Add(_MenuHost)
            View.ContextMenuStrip = _Menu
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            _MenuHost.Size = _MenuItems.GetPreferredSize(Size.Empty)
            _Menu.Show(View, New Point(0, View.Height))
            MyBase.OnClick(e)
        End Sub

        ''' <summary>
        ''' Only stored: the menu opens on every click whatever these hold, while in DotNetBar they
        ''' govern expanding and hot tracking.
        ''' </summary>
        Public Property AutoExpandOnClick As Boolean
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property ShowSubItems As Boolean
    End Class

    Public Class ElementStyle
        Public Property [Class] As String
    End Class

    ''' <summary>Lays its sub items out in a row, or in a column when vertical.</summary>
    Public Class ItemContainer
        Inherits BaseItem

        Public Sub New()
            MyBase.New(New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False})
            SubItems = New SubItemsCollection(View)
        End Sub

        Public ReadOnly Property SubItems As SubItemsCollection

        Public Property LayoutOrientation As eOrientation
            Get
                Return If(CType(View, FlowLayoutPanel).FlowDirection = FlowDirection.TopDown, eOrientation.Vertical, eOrientation.Horizontal)
            End Get
            Set(ByVal value As eOrientation)
                CType(View, FlowLayoutPanel).FlowDirection = If(value = eOrientation.Vertical, FlowDirection.TopDown, FlowDirection.LeftToRight)
            End Set
        End Property

        Public Property MinimumSize As Size
            Get
                Return View.MinimumSize
            End Get
            Set(ByVal value As Size)
                View.MinimumSize = value
            End Set
        End Property

        ''' <summary>
        ''' Stored only, so the panel keeps its default background, spacing and alignment, unlike
        ''' DotNetBar, where these style the container and set the gap between items.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ItemSpacing As Integer
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
    End Class

    Public Class GalleryContainer
        Inherits ItemContainer

        ''' <summary>
        ''' Stored only: the base panel never wraps and no popup opens, unlike a DotNetBar gallery.
        ''' </summary>
        Public Property EnableGalleryPopup As Boolean
        Public Property MultiLine As Boolean
        Public Property PopupUsesStandardScrollbars As Boolean
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Public Sub New()
            MyBase.New(New Label With {.AutoSize = True})
        End Sub

        Public Property ForeColor As Color
            Get
                Return View.ForeColor
            End Get
            Set(ByVal value As Color)
                View.ForeColor = value
            End Set
        End Property

        ''' <summary>
        ''' Stored only: no border or padding is drawn and the label is not stretched, unlike
        ''' DotNetBar's LabelItem.
        ''' </summary>
        Public Property BorderSide As eBorderSide
        Public Property BorderType As eBorderType
        Public Property PaddingBottom As Integer
        Public Property PaddingTop As Integer
        Public Property Stretch As Boolean
    End Class

    ''' <summary>A caption and a drop-down list; picking an entry raises Click.</summary>
    Public Class ComboBoxItem
        Inherits BaseItem

        Private ReadOnly _Caption As New Label With {.AutoSize = True}
        Private ReadOnly _Combo As New ComboBox
        Private _SettingText As Boolean

        Public Event Click As EventHandler

        Public Sub New()
            MyBase.New(New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.TopDown})
            View.Controls.Add(_Caption)
            View.Controls.Add(_Combo)
            AddHandler _Combo.SelectedIndexChanged, AddressOf Combo_SelectedIndexChanged
        End Sub

        Private Sub Combo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not _SettingText AndAlso _Combo.SelectedIndex >= 0 Then RaiseEvent Click(Me, e)
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return _Combo.Items
            End Get
        End Property

        Public ReadOnly Property SelectedItem As Object
            Get
                Return _Combo.SelectedItem
            End Get
        End Property

        ''' <summary>The text the box shows; setting it clears the choice without raising Click.</summary>
        Public Property SelectedText As String
            Get
                Return _Combo.Text
            End Get
            Set(ByVal value As String)
                _SettingText = True
                _Combo.SelectedIndex = -1
                _Combo.Text = value
                _SettingText = False
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _Caption.Text
            End Get
            Set(ByVal value As String)
                _Caption.Text = value
            End Set
        End Property

        Public Property ComboWidth As Integer
            Get
                Return _Combo.Width
            End Get
            Set(ByVal value As Integer)
                _Combo.Width = value
            End Set
        End Property

        Public Property DropDownHeight As Integer
            Get
                Return _Combo.DropDownHeight
            End Get
            Set(ByVal value As Integer)
                _Combo.DropDownHeight = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The parameterless base constructor leaves View as Nothing, so no control reaches the host,
    ''' while DotNetBar shows a customize button on the quick access toolbar.
    ''' </summary>
    Public Class QatCustomizeItem
        Inherits BaseItem
    End Class

    ''' <summary>
    ''' No control is shown and Value is only stored, unlike DotNetBar, which draws a slider the
    ''' user can drag.
    ''' </summary>
    Public Class SliderItem
        Inherits BaseItem

        Public Property Value As Integer
    End Class

    ''' <summary>A group of a ribbon tab: its items, with its Text as the title below them.</summary>
    Public Class RibbonBar
        Inherits Panel

        Private ReadOnly _ItemsPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill}
        Private ReadOnly _Title As New Label With {.Dock = DockStyle.Bottom, .Height = 18, .TextAlign = ContentAlignment.MiddleCenter}
        Public ReadOnly Property Items As New SubItemsCollection(_ItemsPanel)

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(_ItemsPanel)
            Controls.Add(_Title)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            _Title.Text = Text
        End Sub

        ''' <summary>
        ''' Stored only, so a group never collapses, unlike DotNetBar, where a group too narrow for
        ''' its items shrinks into an overflow button.
        ''' </summary>
        Public Property AutoOverflowEnabled As Boolean
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class RibbonPanel
        Inherits Panel

        Public Property ColorSchemeStyle As eDotNetBarStyle
    End Class

    ''' <summary>The quick-access bar and the tab headers on top, the checked tab's panel below.</summary>
    Public Class RibbonControl
        Inherits Panel

        Private ReadOnly _QuickToolbar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 30}
        Private ReadOnly _TabHeaders As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 30}
        Public ReadOnly Property Items As New SubItemsCollection(_TabHeaders)
        Public ReadOnly Property QuickToolbarItems As New SubItemsCollection(_QuickToolbar)

        Public Sub New()
            Controls.Add(_TabHeaders)
            Controls.Add(_QuickToolbar)
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ' Docking runs from the last control to the first: a panel moved to the front fills
            ' what the two header rows leave.
            If TypeOf e.Control Is RibbonPanel Then e.Control.BringToFront()
        End Sub

        ''' <summary>
        ''' Stored only: no caption row or key tips appear, and the two header rows keep their fixed
        ''' height of 30, unlike DotNetBar's RibbonControl.
        ''' </summary>
        Public Property CaptionVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property Style As eDotNetBarStyle
        Public Property TabGroupHeight As Integer
    End Class

End Namespace
