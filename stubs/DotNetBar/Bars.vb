' Stand-in for the DotNetBar control library: bars (tool, menu and status strips), their items,
' the tab control and the binding navigator, built on WinForms' ToolStrip.
Imports System.Collections.ObjectModel

Namespace DevComponents.DotNetBar

    ''' <summary>The items of a bar or of a drop-down; each item shows in the strip it belongs to.</summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)
        Private ReadOnly target As ToolStripItemCollection

        Friend Sub New(target As ToolStripItemCollection)
            Me.target = target
        End Sub

        Public Sub AddRange(items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            item.Parent = Me
            target.Add(item.StripItem)
            If item.BeginGroup Then BeginGroup(item)
        End Sub

        ''' <summary>Puts a separator before an item that begins a group.</summary>
        Friend Sub BeginGroup(item As BaseItem)
            Dim position As Integer = target.IndexOf(item.StripItem)
            If position > 0 Then target.Insert(position, New ToolStripSeparator)
        End Sub
    End Class

    Public MustInherit Class BaseItem
        Inherits Component
        Friend ReadOnly StripItem As ToolStripItem
        Friend Parent As SubItemsCollection
        Private group As Boolean
        Public Property Name As String
        Public Event Click As EventHandler

        Protected Sub New(stripItem As ToolStripItem)
            Me.StripItem = stripItem
            AddHandler stripItem.Click, Sub(sender, e) OnClick(e)
        End Sub

        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Public Sub PerformClick()
            OnClick(EventArgs.Empty)
        End Sub

        Public Property Text As String
            Get
                Return StripItem.Text
            End Get
            Set(value As String)
                StripItem.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return StripItem.Image
            End Get
            Set(value As Image)
                StripItem.Image = value
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return StripItem.ToolTipText
            End Get
            Set(value As String)
                StripItem.ToolTipText = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return StripItem.Enabled
            End Get
            Set(value As Boolean)
                StripItem.Enabled = value
            End Set
        End Property

        Public Property BeginGroup As Boolean
            Get
                Return group
            End Get
            Set(value As Boolean)
                group = value
                If value AndAlso Parent IsNot Nothing Then Parent.BeginGroup(Me)
            End Set
        End Property
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Public ReadOnly Property SubItems As SubItemsCollection
        Public Property AutoCheckOnClick As Boolean
        Public Property AutoExpandOnClick As Boolean
        Public Property ShowSubItems As Boolean
        Public Property ButtonStyle As eButtonStyle

        Public Sub New()
            MyBase.New(New ToolStripMenuItem)
            SubItems = New SubItemsCollection(CType(StripItem, ToolStripMenuItem).DropDownItems)
        End Sub

        Public Property Checked As Boolean
            Get
                Return CType(StripItem, ToolStripMenuItem).Checked
            End Get
            Set(value As Boolean)
                CType(StripItem, ToolStripMenuItem).Checked = value
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If AutoCheckOnClick Then Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem
        Public Property BorderType As eBorderType

        Public Sub New()
            MyBase.New(New ToolStripLabel)
        End Sub

        Public Property BackColor As Color
            Get
                Return StripItem.BackColor
            End Get
            Set(value As Color)
                StripItem.BackColor = value
            End Set
        End Property
    End Class

    Public Class TextBoxItem
        Inherits BaseItem
        Public Property WatermarkColor As Color
        Public Property TextAlign As HorizontalAlignment
        Public Property TextBoxWidth As Integer

        Public Sub New()
            ' This item is built on a ToolStripLabel, so the user cannot type into it, whereas a
            ' DotNetBar TextBoxItem hosts an editable text box. WatermarkColor, TextAlign and
            ' TextBoxWidth are only stored and change nothing on screen.
            MyBase.New(New ToolStripLabel)
        End Sub

        Public Property AccessibleName As String
            Get
                Return StripItem.AccessibleName
            End Get
            Set(value As String)
                StripItem.AccessibleName = value
            End Set
        End Property
    End Class

    ''' <summary>A menu, tool or status strip.</summary>
    Public Class Bar
        Inherits ToolStrip
        Implements ISupportInitialize
        Public Shadows ReadOnly Property Items As SubItemsCollection
        ''' <summary>
        ''' AntiAlias, IsMaximized, ItemSpacing, Style and BarType are only stored in this stub and
        ''' have no effect on drawing or layout. In DotNetBar, Style sets the bar's look.
        ''' </summary>
        Public Property AntiAlias As Boolean
        Public Property IsMaximized As Boolean
        Public Property ItemSpacing As Integer
        Public Property Style As eDotNetBarStyle
        Public Property BarType As eBarType

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Items = New SubItemsCollection(MyBase.Items)
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TabItem
        Inherits BaseItem
        Public Property AttachedControl As Control

        Public Sub New(container As IContainer)
            MyBase.New(New ToolStripButton)
            container.Add(Me)
        End Sub
    End Class

    Public Class TabControlPanel
        Inherits PanelEx
        Public Property TabItem As TabItem
    End Class

    ''' <summary>Tabs in a strip along the top; the chosen tab's AttachedControl shows beneath.</summary>
    Public Class TabControl
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly strip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .Location = New Point(0, 0)}
        Private selected As Integer
        Public ReadOnly Property Tabs As SubItemsCollection
        ''' <summary>
        ''' CanReorderTabs, SelectedTabFont and TabLayoutType are stored but unused here. In
        ''' DotNetBar, CanReorderTabs lets the user drag tabs into a new order and SelectedTabFont
        ''' is used to draw the chosen tab.
        ''' </summary>
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabLayoutType As eTabLayoutType

        Public Sub New()
            Tabs = New SubItemsCollection(strip.Items)
            Controls.Add(strip)
            Padding = New Padding(0, 26, 0, 0)
            AddHandler strip.ItemClicked, Sub(sender, e) SelectedTabIndex = strip.Items.IndexOf(e.ClickedItem)
        End Sub

        Public Property SelectedTabIndex As Integer
            Get
                Return selected
            End Get
            Set(value As Integer)
                selected = value
                ShowSelected()
            End Set
        End Property

        Private Sub ShowSelected()
            For i As Integer = 0 To Tabs.Count - 1
                Dim tab As TabItem = CType(Tabs(i), TabItem)
                CType(tab.StripItem, ToolStripButton).Checked = (i = selected)
                If tab.AttachedControl IsNot Nothing Then tab.AttachedControl.Visible = (i = selected)
            Next
        End Sub

        Protected Overrides Sub OnResize(eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            strip.Width = Width
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowSelected()
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A bar whose move, add and delete buttons act on its BindingSource and that shows
    ''' the position and the count.</summary>
    Public Class BindingNavigatorEx
        Inherits Bar
        Private source As BindingSource
        Private position As TextBoxItem
        Private countItem As LabelItem
        Public Property CountLabelFormat As String = "of {0}"

        Public Sub New(container As IContainer)
            MyBase.New()
            container.Add(Me)
        End Sub

        Public Property BindingSource As BindingSource
            Get
                Return source
            End Get
            Set(value As BindingSource)
                source = value
                AddHandler source.PositionChanged, Sub() ShowPosition()
                AddHandler source.ListChanged, Sub() ShowPosition()
                ShowPosition()
            End Set
        End Property

        Public WriteOnly Property MoveFirstButton As ButtonItem
            Set(value As ButtonItem)
                AddHandler value.Click, Sub() source.MoveFirst()
            End Set
        End Property

        Public WriteOnly Property MovePreviousButton As ButtonItem
            Set(value As ButtonItem)
                AddHandler value.Click, Sub() source.MovePrevious()
            End Set
        End Property

        Public WriteOnly Property MoveNextButton As ButtonItem
            Set(value As ButtonItem)
                AddHandler value.Click, Sub() source.MoveNext()
            End Set
        End Property

        Public WriteOnly Property MoveLastButton As ButtonItem
            Set(value As ButtonItem)
                AddHandler value.Click, Sub() source.MoveLast()
            End Set
        End Property

        Public WriteOnly Property AddNewRecordButton As ButtonItem
            Set(value As ButtonItem)
                AddHandler value.Click, Sub() source.AddNew()
            End Set
        End Property

        Public WriteOnly Property DeleteButton As ButtonItem
            Set(value As ButtonItem)
                AddHandler value.Click, Sub() If source.Count > 0 Then source.RemoveCurrent()
            End Set
        End Property

        Public WriteOnly Property PositionTextBox As TextBoxItem
            Set(value As TextBoxItem)
                position = value
                ShowPosition()
            End Set
        End Property

        Public WriteOnly Property CountLabel As LabelItem
            Set(value As LabelItem)
                countItem = value
                ShowPosition()
            End Set
        End Property

        Private Sub ShowPosition()
            If source Is Nothing Then Return
            If position IsNot Nothing Then position.Text = (source.Position + 1).ToString
            If countItem IsNot Nothing Then countItem.Text = String.Format(CountLabelFormat, source.Count)
        End Sub
    End Class

End Namespace
