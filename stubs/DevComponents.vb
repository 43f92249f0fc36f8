' Stand-in for the DevComponents DotNetBar control library, which no package registry serves.
' Plain WinForms controls with the members this program's forms use: text boxes, combos, check box
' and date input hold and show their values, an empty text box or combo shows its watermark, combos
' draw their items, SuperTabControl switches its tabs and AnalogClockControl draws its Value.
' Style-only members are plain properties. No licensing of any kind.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Namespace Global.DevComponents.DotNetBar
    Public Enum eCornerType
        [Default]
        Square
        Rounded
        Diagonal
    End Enum
    Public Enum eDotNetBarStyle
        OfficeXP
        Office2003
        VS2005
        Office2007
        Office2010
        Windows7
        StyleManagerControlled
    End Enum
    Public Enum eColorSchemePart
        None
        BarBackground
        BarBackground2
        BarDockedBorder
        ItemText
        ItemHotText
        ItemHotBackground
        ItemHotBackground2
        ItemHotBorder
        ItemPressedText
        ItemPressedBackground
        ItemPressedBackground2
        ItemPressedBorder
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum
    Public Enum eButtonColor
        Office2007WithBackground
    End Enum
    Public Enum eStyleBorderType
        None
        Solid
    End Enum
    Public Enum eBorderType
        None
        SingleLine
        RaisedInner
    End Enum
    Public Enum eShortcut
        None
        F2
        AltDown
    End Enum
    Public Enum eWatermarkBehavior
        HideOnFocus
        HideNonEmpty
    End Enum
    Public Enum eSymbolSet
        Awesome
        Material
    End Enum

    ''' <summary>A colour taken from the colour scheme.</summary>
    Public Class ColorEx
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>The look of a control or of a part of it; nothing here changes behaviour.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property CornerTypeBottomLeft As eCornerType
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BorderTopWidth As Integer
        Public Property Alignment As StringAlignment
        Public Property BackColor1 As New ColorEx
        Public Property BackColor2 As New ColorEx
        Public Property BorderColor As New ColorEx
        Public Property ForeColor As New ColorEx
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
    End Class

    Public Class BaseItem
        Friend Owner As SuperTabControl
        Private _visible As Boolean = True
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property GlobalItem As Boolean
        Public Property Shortcut As eShortcut
        Public ReadOnly Property SubItems As New BaseItemCollection
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.RefreshTabs()
            End Set
        End Property
    End Class

    Public Class BaseItemCollection
        Inherits Collection(Of BaseItem)
        Public Event Changed As EventHandler
        Public Sub AddRange(items As BaseItem())
            For Each entry In items
                Add(entry)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property ImageIndex As Integer = -1
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property TabItem As SuperTabItem
    End Class

    ''' <summary>A row of tab buttons above the panels; only the selected tab's panel shows.</summary>
    Public Class SuperTabControl
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly header As New FlowLayoutPanel With {.Height = 32}
        Private _selected As Integer
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public ReadOnly Property Tabs As New BaseItemCollection
        Public Property ReorderTabsEnabled As Boolean
        Public Property TabFont As Font
        Public Property SelectedTabFont As Font

        Public Sub New()
            Padding = New Padding(0, header.Height, 0, 0)
            Controls.Add(header)
            AddHandler Tabs.Changed, Sub() RefreshTabs()
        End Sub

        Public Property SelectedTabIndex As Integer
            Get
                Return _selected
            End Get
            Set(value As Integer)
                _selected = value
                RefreshTabs()
            End Set
        End Property

        Friend Sub RefreshTabs()
            header.Controls.Clear()
            For index = 0 To Tabs.Count - 1
                Dim item = TryCast(Tabs(index), SuperTabItem)
                If item Is Nothing Then Continue For
                item.Owner = Me
                Dim shown = item.Visible AndAlso index = _selected
                If item.AttachedControl IsNot Nothing Then item.AttachedControl.Visible = shown
                If Not item.Visible Then Continue For
                Dim tabIndex = index
                Dim button As New Button With {.Text = item.Text, .AutoSize = True, .Font = If(shown, SelectedTabFont, TabFont),
                    .BackColor = If(shown, Color.LightSteelBlue, SystemColors.Control)}
                AddHandler button.Click, Sub() SelectedTabIndex = tabIndex
                header.Controls.Add(button)
            Next
            header.BringToFront()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            header.SetBounds(0, 0, Width, header.Height)
            MyBase.OnLayout(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshTabs()
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class LabelX
        Inherits Label
        Public Property TextAlignment As StringAlignment
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class ExpandablePanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        ''' <summary>
        ''' Setting Expanded to False neither collapses the panel nor hides its controls here, and
        ''' no title bar with TitleText is drawn, unlike the library's panel.
        ''' </summary>
        Public Property Expanded As Boolean = True
        Public Property ExpandedBounds As Rectangle
        Public Property HideControlsWhenCollapsed As Boolean
        Public Property TitleText As String = ""
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
    End Class
End Namespace

Namespace Global.DevComponents.DotNetBar.Validator
    Public Enum eHighlightColor
        None
        Blue
        Orange
        Red
        Green
        Custom
    End Enum

    ''' <summary>Stands in for the focus highlighter: SetHighlightOnFocus colours nothing; LicenseKey is a plain property.</summary>
    Public Class Highlighter
        Inherits Component
        Public Property CustomHighlightColors As Color()
        Public Property FocusHighlightColor As eHighlightColor
        Public Property LicenseKey As String
        Public Sub SetHighlightOnFocus(control As Control, highlight As Boolean)
        End Sub
    End Class
End Namespace

Namespace Global.DevComponents.DotNetBar.Controls
    Public Enum eBrushTypes
        None
        Solid
        Linear
        Centered
    End Enum
    Public Enum eClockStyles
        Standard
        Style1
        Style2
    End Enum
    Public Enum eHandStyles
        Style1
        Style2
        Style3
        Style4
    End Enum
    Public Enum eClockIndicatorStyles
        Ticks
        Numbers
    End Enum

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        ''' <summary>
        ''' FocusHighlightEnabled and PreventEnterBeep are only stored: the focused box gets no
        ''' highlight and Enter still beeps as in a plain TextBox, whereas the library applies both.
        ''' </summary>
        Public Property FocusHighlightEnabled As Boolean
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkBehavior As eWatermarkBehavior
        Public Property WatermarkColor As Color
        Public Property WatermarkFont As Font
        Public Property WatermarkText As String = ""

        ' The watermark is drawn over the painted box while Text is empty; Text itself never holds it.
        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = &HF AndAlso TextLength = 0 AndAlso WatermarkText <> "" AndAlso (WatermarkBehavior = eWatermarkBehavior.HideNonEmpty OrElse Not Focused) Then
                Using g = CreateGraphics()
                    DrawWatermark(g, WatermarkText, If(WatermarkFont, Font), WatermarkColor, ClientRectangle)
                End Using
            End If
        End Sub

        Private Sub RepaintWatermark(sender As Object, e As EventArgs) Handles Me.TextChanged, Me.GotFocus, Me.LostFocus
            Invalidate()
        End Sub

        Friend Shared Sub DrawWatermark(g As Graphics, text As String, font As Font, colour As Color, bounds As Rectangle)
            TextRenderer.DrawText(g, text, font, bounds, If(colour.IsEmpty, SystemColors.GrayText, colour), TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    ''' <summary>A combo that draws its own items (DrawMode OwnerDrawFixed): each item's text, and the
    ''' WatermarkText in grey in the box while nothing is chosen.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property FocusHighlightEnabled As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property WatermarkText As String = ""

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter)
            ElseIf (e.State And DrawItemState.ComboBoxEdit) <> 0 Then
                TextBoxX.DrawWatermark(e.Graphics, WatermarkText, e.Font, Color.Empty, e.Bounds)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class MaskedTextBoxAdv
        Inherits MaskedTextBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonClear As New BaseItem
        Public Property FocusHighlightEnabled As Boolean
        Public Property Style As eDotNetBarStyle
        ''' <summary>
        ''' WatermarkText is never drawn and ButtonClear adds no button in this stub, while the
        ''' library's box shows the watermark while it is empty.
        ''' </summary>
        Public Property WatermarkText As String = ""
    End Class

    ''' <summary>
    ''' A plain SplitContainer, with no buttons on the splitter to collapse a side as the library's
    ''' container has.
    ''' </summary>
    Public Class CollapsibleSplitContainer
        Inherits SplitContainer
    End Class

    Public Class ColorData
        Public Property BorderColor As Color
        Public Property BorderWidth As Single
        Public Property BrushAngle As Single
        Public Property BrushSBSScale As Single
        Public Property BrushType As eBrushTypes
        Public Property Color1 As Color
        Public Property Color2 As Color
    End Class

    Public Class ClockHandStyleData
        Public Property DrawOverCap As Boolean
        Public Property HandColor As New ColorData
        Public Property HandStyle As eHandStyles
        Public Property Length As Single = 0.5!
        Public Property Width As Single = 0.05!
    End Class

    Public Class ClockStyleData
        Public Property BezelColor As New ColorData
        Public Property CapColor As New ColorData
        Public Property CapSize As Single
        Public Property FaceColor As New ColorData With {.Color1 = Color.White}
        Public Property GlassAngle As Integer
        Public Property HourHandStyle As New ClockHandStyleData With {.Length = 0.45!}
        Public Property MinuteHandStyle As New ClockHandStyleData With {.Length = 0.75!}
        Public Property SecondHandStyle As New ClockHandStyleData With {.Length = 0.9!, .Width = 0.01!}
        Public Property LargeTickColor As New ColorData
        Public Property LargeTickWidth As Single
        Public Property NumberColor As Color
        Public Property NumberFont As Font
        Public Property SmallTickColor As New ColorData
        Public Property SmallTickLength As Single
        Public Property SmallTickWidth As Single
        Public Property Style As eClockStyles
    End Class

    ''' <summary>A round clock face whose hands show Value.</summary>
    Public Class AnalogClockControl
        Inherits Control
        Private _value As Date
        Public Property ClockStyle As eClockStyles
        Public Property ClockStyleData As New ClockStyleData
        Public Property IndicatorStyle As eClockIndicatorStyles

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property Value As Date
            Get
                Return _value
            End Get
            Set(value As Date)
                _value = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Only the face colour and each hand's length, width and colour are drawn; bezel, cap,
        ''' ticks, numbers, ClockStyle and IndicatorStyle are ignored, though the library's clock
        ''' draws them.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim radius = Math.Min(Width, Height) / 2.0! - 2
            Dim centre As New PointF(Width / 2.0!, Height / 2.0!)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using face As New SolidBrush(ClockStyleData.FaceColor.Color1), rim As New Pen(Color.Black, 2)
                e.Graphics.FillEllipse(face, centre.X - radius, centre.Y - radius, radius * 2, radius * 2)
                e.Graphics.DrawEllipse(rim, centre.X - radius, centre.Y - radius, radius * 2, radius * 2)
            End Using
            Dim seconds = _value.TimeOfDay.TotalSeconds
            DrawHand(e.Graphics, centre, radius, ClockStyleData.HourHandStyle, seconds / 43200)
            DrawHand(e.Graphics, centre, radius, ClockStyleData.MinuteHandStyle, (seconds Mod 3600) / 3600)
            DrawHand(e.Graphics, centre, radius, ClockStyleData.SecondHandStyle, (seconds Mod 60) / 60)
        End Sub

        Private Sub DrawHand(g As Graphics, centre As PointF, radius As Single, hand As ClockHandStyleData, turn As Double)
            Dim angle = turn * 2 * Math.PI
            Dim tip As New PointF(CSng(centre.X + Math.Sin(angle) * radius * hand.Length), CSng(centre.Y - Math.Cos(angle) * radius * hand.Length))
            Dim colour = If(hand.HandColor.Color1.A = 0, Color.Black, hand.HandColor.Color1)
            Using pen As New Pen(colour, Math.Max(2.0!, radius * hand.Width / 2))
                g.DrawLine(pen, centre, tip)
            End Using
        End Sub
    End Class
End Namespace

Namespace Global.DevComponents.Editors
    Public Enum eDateTimePickerFormat
        [Long]
        [Short]
        Custom
    End Enum

    ''' <summary>An entry of a ComboBoxEx; the list shows its Text.</summary>
    Public Class ComboItem
        Public Property Text As String = ""
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>
    ''' A plain TextBox with no numeric Value: any text can be typed and ShowUpDown adds no spin
    ''' buttons, unlike the library's IntegerInput, whose Value is an Integer.
    ''' </summary>
    Public Class IntegerInput
        Inherits TextBox
        Implements ISupportInitialize
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonFreeText As New BaseItem
        Public Property FocusHighlightEnabled As Boolean
        Public Property ShowUpDown As Boolean
        Public Property WatermarkText As String = ""
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DoubleInput
        Inherits IntegerInput
        Public Property Increment As Double
    End Class
End Namespace

Namespace Global.DevComponents.Editors.DateTimeAdv
    ''' <summary>
    ''' Not a control here, so no calendar ever drops down and IsPopupCalendarOpen is only a stored
    ''' flag, unlike the library's DateTimeInput, which pops this calendar up.
    ''' </summary>
    Public Class MonthCalendarAdv
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New ElementStyle
        Public Property CalendarDimensions As Size
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public Property DisplayMonth As Date
    End Class

    ''' <summary>A date box: Text is Value written in CustomFormat, and a date set as Text becomes Value.</summary>
    Public Class DateTimeInput
        Inherits TextBox
        Implements ISupportInitialize
        Private _value As Date = Date.Today
        Private _customFormat As String = ""
        Private _format As eDateTimePickerFormat = eDateTimePickerFormat.Short
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonDropDown As New BaseItem
        Public ReadOnly Property MonthCalendar As New MonthCalendarAdv
        Public Property FocusHighlightEnabled As Boolean
        Public Property IsPopupCalendarOpen As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property WatermarkText As String = ""

        Public Sub New()
            MyBase.Text = _value.ToShortDateString()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property CustomFormat As String
            Get
                Return _customFormat
            End Get
            Set(value As String)
                _customFormat = value
                Me.Value = _value
            End Set
        End Property

        Public Property Format As eDateTimePickerFormat
            Get
                Return _format
            End Get
            Set(value As eDateTimePickerFormat)
                _format = value
                Me.Value = _value
            End Set
        End Property

        Public Property Value As Date
            Get
                Dim typed As Date
                If Date.TryParse(MyBase.Text, typed) Then Return typed
                Return _value
            End Get
            Set(value As Date)
                _value = value
                MyBase.Text = If(_format = eDateTimePickerFormat.Custom AndAlso _customFormat <> "", value.ToString(_customFormat), value.ToShortDateString())
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim parsed As Date
                If Date.TryParse(value, parsed) Then Me.Value = parsed Else MyBase.Text = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Draws nothing and offers no hour or minute choice, unlike the library's TimeSelector; it
    ''' only carries its properties.
    ''' </summary>
    Public Class TimeSelector
        Inherits Control
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
    End Class
End Namespace
