' Stand-in for DevComponents DotNetBar, which no package registry here serves. It holds only the
' types and members that src/ calls, built on plain Windows Forms: a ribbon with a start button
' menu and tabs that switch panels, panels, labels and an integer input box. Style objects and
' the e* enums only carry the values that the designer sets; nothing is painted from them.
Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eShortcut
        F2
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        StyleManagerControlled
    End Enum

    ''' <summary>The values a designer sets on a control's style; nothing reads them.</summary>
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>The free-text button settings of an input; only its shortcut is set.</summary>
    Public Class ButtonSettings
        Public Property Shortcut As eShortcut
    End Class

    Public Class Office2007RibbonForm
        Inherits Form
    End Class

    Public Class StyleManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    ''' <summary>A panel with the style values that the designer sets on ribbon and group panels.</summary>
    Public Class StyledPanel
        Inherits Panel

        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
    End Class

    Public Class RibbonPanel
        Inherits StyledPanel
    End Class

    ''' <summary>An item of a ribbon or of a menu. Click is raised when a user chooses it.</summary>
    Public Class BaseItem
        Inherits Component

        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property SubItems As New List(Of BaseItem)

        Public Event Click As EventHandler

        Public Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
    End Class

    ''' <summary>The round button at the ribbon's corner; choosing it opens a menu of its SubItems.</summary>
    Public Class Office2007StartButton
        Inherits ButtonItem
    End Class

    ''' <summary>A ribbon tab. Checking it shows its Panel, hides the other tabs' panels and unchecks them.</summary>
    Public Class RibbonTabItem
        Inherits ButtonItem

        Private _checked As Boolean
        Private _panel As RibbonPanel

        Public Property Panel As RibbonPanel
            Get
                Return _panel
            End Get
            Set(value As RibbonPanel)
                _panel = value
                If _panel IsNot Nothing Then _panel.Visible = _checked
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                If _panel Is Nothing Then Return
                _panel.Visible = value
                Dim ribbon = TryCast(_panel.Parent, RibbonControl)
                If ribbon Is Nothing Then Return
                If value Then
                    For Each other In ribbon.Items.OfType(Of RibbonTabItem)()
                        If other IsNot Me Then other.Checked = False
                    Next
                End If
                ribbon.Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Draws a strip with the quick-toolbar items (the start button) and one tab per RibbonTabItem
    ''' in Items; the tabs' panels fill the area below it.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control

        Private Const StripHeight As Integer = 56
        Private Const ButtonSize As Integer = 48
        Private Const TabHeight As Integer = 24
        Private ReadOnly _menu As New ContextMenuStrip()

        Public ReadOnly Property Items As New List(Of BaseItem)
        Public ReadOnly Property QuickToolbarItems As New List(Of BaseItem)
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CaptionVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property Office2007ColorTable As Rendering.eOffice2007ColorScheme
        Public Property Style As eDotNetBarStyle
        Public Property TabGroupHeight As Integer

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim area = MyBase.DisplayRectangle
                Return New Rectangle(area.X, area.Y + StripHeight, area.Width, Math.Max(0, area.Height - StripHeight))
            End Get
        End Property

        ''' <summary>Where each start button and each tab sits on the strip, left to right.</summary>
        Private Function Arrangement() As List(Of KeyValuePair(Of BaseItem, Rectangle))
            Dim places As New List(Of KeyValuePair(Of BaseItem, Rectangle))
            Dim x = 4
            For Each item In QuickToolbarItems
                places.Add(New KeyValuePair(Of BaseItem, Rectangle)(item, New Rectangle(x, 4, ButtonSize, ButtonSize)))
                x += ButtonSize + 8
            Next
            For Each item In Items
                Dim width = TextRenderer.MeasureText(item.Text, Font).Width + 20
                places.Add(New KeyValuePair(Of BaseItem, Rectangle)(item, New Rectangle(x, StripHeight - TabHeight, width, TabHeight)))
                x += width + 2
            Next
            Return places
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.DrawLine(SystemPens.ControlDark, 0, StripHeight - 1, Width, StripHeight - 1)
            For Each place In Arrangement()
                Dim bounds = place.Value
                Dim tab = TryCast(place.Key, RibbonTabItem)
                If tab Is Nothing Then
                    g.FillEllipse(SystemBrushes.Highlight, bounds)
                    TextRenderer.DrawText(g, place.Key.Text, Font, bounds, SystemColors.HighlightText)
                Else
                    g.FillRectangle(If(tab.Checked, SystemBrushes.Window, SystemBrushes.Control), bounds)
                    g.DrawRectangle(SystemPens.ControlDark, bounds.X, bounds.Y, bounds.Width, bounds.Height - 1)
                    TextRenderer.DrawText(g, tab.Text, Font, bounds, SystemColors.ControlText)
                End If
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each place In Arrangement()
                If Not place.Value.Contains(e.Location) Then Continue For
                Dim tab = TryCast(place.Key, RibbonTabItem)
                If tab IsNot Nothing Then
                    tab.Checked = True
                Else
                    ShowMenu(place.Key, New Point(place.Value.Left, place.Value.Bottom))
                End If
                Return
            Next
        End Sub

        Private Sub ShowMenu(owner As BaseItem, location As Point)
            _menu.Items.Clear()
            For Each item In owner.SubItems
                AddHandler _menu.Items.Add(item.Text).Click, Sub() item.RaiseClick()
            Next
            _menu.Show(Me, location)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Rendering

    Public Enum eOffice2007ColorScheme
        Black
    End Enum

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class GroupPanel
        Inherits StyledPanel

        Public Property CanvasColor As Color
    End Class

End Namespace

Namespace DevComponents.Editors

    ''' <summary>
    ''' A box that holds one Integer over the whole Int32 range. Its Text is its Value: text set on
    ''' it or typed into it is read back as the Value.
    ''' </summary>
    Public Class IntegerInput
        Inherits TextBox
        Implements ISupportInitialize

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New DotNetBar.ButtonSettings
        Public Property ShowUpDown As Boolean

        Public Sub New()
            Text = "0"
        End Sub

        Public ReadOnly Property Value As Integer
            Get
                Dim number As Integer
                Integer.TryParse(Text, number)
                Return number
            End Get
        End Property

        ' Only digits, a minus sign and editing keys may be typed.
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            e.Handled = Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "-"c OrElse Char.IsControl(e.KeyChar))
            MyBase.OnKeyPress(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
