' Stand-in for the DotNetBar control library: the controls of the designers, each built on the
' matching WinForms control so that the screens work.
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ItemStyle
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class CheckBoxX
        Inherits CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

    ''' <summary>A label; the text markup (&lt;b&gt;, &lt;font&gt;, ...) is left out of the shown text.</summary>
    Public Class ReflectionLabel
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                ' Markup tags are deleted rather than rendered, so bold or font tags change
                ' nothing in how the text looks, unlike the library's label, which formats the
                ' text by them.
                MyBase.Text = Regex.Replace(If(value, ""), "<[^>]*>", "")
            End Set
        End Property
    End Class

    ''' <summary>A panel with its caption (Text) drawn in a title band; child positions start below it.</summary>
    Public Class GroupPanel
        Inherits Panel
        Private Const CaptionHeight As Integer = 18
        Private ReadOnly placed As New HashSet(Of Control)
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle

        Public Sub New()
            Padding = New Padding(1, CaptionHeight, 1, 1)
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            For Each child As Control In Controls
                If child.Dock = DockStyle.None AndAlso placed.Add(child) Then child.Top += CaptionHeight
            Next
            MyBase.OnLayout(levent)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, 0, Width, CaptionHeight), ForeColor)
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>A small button shown at the right edge of its text box while Visible.</summary>
    Public Class InputButtonSettings
        Private ReadOnly button As New Button With {.Dock = DockStyle.Right, .Width = 24, .Visible = False, .Cursor = Cursors.Default}
        Private ReadOnly clicked As Action
        Private shown As Boolean

        Friend Sub New(owner As Control, clicked As Action)
            Me.clicked = clicked
            AddHandler button.Click, Sub() PerformClick()
            If owner IsNot Nothing Then owner.Controls.Add(button)
        End Sub

        Public Property Visible As Boolean
            Get
                Return shown
            End Get
            Set(value As Boolean)
                shown = value
                button.Visible = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return button.Image
            End Get
            Set(value As Image)
                button.Image = value
            End Set
        End Property

        Public Property Text As String
            Get
                Return button.Text
            End Get
            Set(value As String)
                button.Text = value
            End Set
        End Property

        Public Property Shortcut As eShortcut

        Public Sub PerformClick()
            If clicked IsNot Nothing Then clicked()
        End Sub
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        ''' <summary>
        ''' WatermarkText is only stored and never drawn, whereas the library shows it in an empty
        ''' box.
        ''' </summary>
        Public Property WatermarkText As String
        Public Property FocusHighlightEnabled As Boolean
        Public Property PreventEnterBeep As Boolean
        Public ReadOnly Property ButtonCustom2 As InputButtonSettings
        Public ReadOnly Property ButtonCustom As InputButtonSettings
        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler

        Public Sub New()
            ButtonCustom2 = New InputButtonSettings(Me, Sub() RaiseEvent ButtonCustom2Click(Me, EventArgs.Empty))
            ButtonCustom = New InputButtonSettings(Me, Sub() RaiseEvent ButtonCustomClick(Me, EventArgs.Empty))
        End Sub
    End Class

End Namespace

Namespace DevComponents.Editors.DateTimeAdv

    Public Class MonthCalendarSettings
        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        Public Property CalendarDimensions As Size
        Public Property DisplayMonth As Date
        Public Property FirstDayOfWeek As DayOfWeek
        Public Property TodayButtonVisible As Boolean
    End Class

    ''' <summary>A date picker; Value is the chosen date.</summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize
        ''' <summary>
        ''' AllowEmptyState is only stored: the WinForms picker always holds a date, while the
        ''' library lets the value be empty when this is set.
        ''' </summary>
        Public Property AllowEmptyState As Boolean
        Public ReadOnly Property BackgroundStyle As New DevComponents.DotNetBar.ElementStyle
        ''' <summary>
        ''' These two buttons have no owner control, so setting Visible shows nothing on screen and
        ''' a click reaches no handler, unlike the library, where they appear in the input.
        ''' </summary>
        Public ReadOnly Property ButtonClear As New DevComponents.DotNetBar.Controls.InputButtonSettings(Nothing, Nothing)
        Public ReadOnly Property ButtonDropDown As New DevComponents.DotNetBar.Controls.InputButtonSettings(Nothing, Nothing)
        Public Property FocusHighlightEnabled As Boolean
        Public Property IsPopupCalendarOpen As Boolean
        Public ReadOnly Property MonthCalendar As New MonthCalendarSettings
        Public Property Style As DevComponents.DotNetBar.eDotNetBarStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
