' Stand-in for the commercial DevComponents DotNetBar control suite, which no registry serves.
' It holds only the members that the program calls, built on plain Windows Forms controls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar.Rendering
    Public Enum eOffice2007ColorScheme
        Blue
        Silver
        Black
        VistaGlass
    End Enum
End Namespace

Namespace DevComponents.DotNetBar
    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
        BarDockedBorder
        ItemText
    End Enum
    Public Enum eStyleBorderType
        Solid
    End Enum
    Public Enum eCornerType
        Rounded
    End Enum
    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum
    Public Enum eBorderType
        SingleLine
        RaisedInner
    End Enum
    Public Enum eCollapseDirection
        LeftToRight
    End Enum
    Public Enum eDotNetBarStyle
        Office2007
    End Enum
    Public Enum eButtonColor
        OrangeWithBackground
    End Enum
    Public Enum eBallonStyle
        Office2007Alert
    End Enum

    ''' <summary>A form whose colour scheme sets its background colour.</summary>
    Public Class Office2007Form
        Inherits Form
        ''' <summary>
        ''' The colours are indexed by the scheme's enum value, so VistaGlass (3) takes the fourth
        ''' entry. Unlike DotNetBar's Office2007Form, which restyles the whole window frame, this
        ''' stub changes only BackColor.
        ''' </summary>
        Private Shared ReadOnly SchemeColors As Color() = {Color.FromArgb(191, 219, 255), Color.FromArgb(221, 224, 230), Color.FromArgb(150, 150, 150), Color.FromArgb(207, 234, 225)}
        Private scheme As Rendering.eOffice2007ColorScheme
        Public Property Office2007ColorTable As Rendering.eOffice2007ColorScheme
            Get
                Return scheme
            End Get
            Set(ByVal value As Rendering.eOffice2007ColorScheme)
                scheme = value
                BackColor = SchemeColors(value)
            End Set
        End Property
    End Class

    Public Class ButtonX
        Inherits Button
        ''' <summary>
        ''' The colour table is only stored here. DotNetBar's ButtonX draws itself from it, but this
        ''' stub keeps the plain Button look.
        ''' </summary>
        Public Property ColorTable As eButtonColor
    End Class

    ''' <summary>Shows a control's balloon text when the mouse rests on it.</summary>
    Public Class BalloonTip
        Inherits Component
        ''' <summary>
        ''' CaptionIcon, CaptionImage and Style are kept but never used. The text shows as a plain
        ''' ToolTip rather than DotNetBar's captioned balloon.
        ''' </summary>
        Private ReadOnly tip As New ToolTip() With {.ShowAlways = True}
        Public Property CaptionIcon As Icon
        Public Property CaptionImage As Image
        Public Property Style As eBallonStyle
        Public Sub SetBalloonText(ByVal control As Control, ByVal text As String)
            tip.SetToolTip(control, text)
        End Sub
    End Class

    Public Class BubbleButton
        Inherits Component
        Public Property Image As Image
        Public Property ImageLarge As Image
        Public Property Name As String
    End Class

    Public Class SchemeColor
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class PanelStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New SchemeColor
        Public ReadOnly Property BackColor2 As New SchemeColor
        Public Property Border As eBorderType
        Public ReadOnly Property BorderColor As New SchemeColor
        Public ReadOnly Property ForeColor As New SchemeColor
        Public Property GradientAngle As Integer
    End Class

    ''' <summary>A panel under a title bar; a click on the bar collapses it to the bar, a second click expands it.</summary>
    Public Class ExpandablePanel
        Inherits Panel
        Private ReadOnly title As New Label With {.Dock = DockStyle.Top, .Height = 26, .TextAlign = ContentAlignment.MiddleCenter, .BorderStyle = BorderStyle.FixedSingle}
        Private expandedWidth As Integer
        Public Property CanvasColor As Color
        Public Property CollapseDirection As eCollapseDirection
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New PanelStyle
        Public ReadOnly Property TitleStyle As New PanelStyle

        Public Sub New()
            Controls.Add(title)
            AddHandler title.Click, AddressOf TitleClick
        End Sub

        Public Property TitleText As String
            Get
                Return title.Text
            End Get
            Set(ByVal value As String)
                title.Text = value
            End Set
        End Property

        ' Collapsing from left to right keeps the right edge and narrows the panel to the bar's height.
        Private Sub TitleClick(ByVal sender As Object, ByVal e As EventArgs)
            Dim collapsing As Boolean = expandedWidth = 0
            If collapsing Then expandedWidth = Width
            Dim newWidth As Integer = If(collapsing, title.Height, expandedWidth)
            If Not collapsing Then expandedWidth = 0
            SetBounds(Left + Width - newWidth, Top, newWidth, Height)
            For Each child As Control In Controls
                If child IsNot title Then child.Visible = Not collapsing
            Next
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class ComboBoxEx
        Inherits ComboBox
    End Class

    Public Class ElementStyle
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
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

    ''' <summary>A panel whose Text is a title drawn above its controls.</summary>
    Public Class GroupPanel
        Inherits Panel
        Private Const TitleHeight As Integer = 20
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
        Public Property TitleImage As Image

        ' The title bar takes the top of the panel, so once the form is built each control moves below it.
        Protected Overrides Sub OnCreateControl()
            For Each child As Control In Controls
                child.Top += TitleHeight
            Next
            MyBase.OnCreateControl()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawString(Text, Font, SystemBrushes.ControlText, 4, 4)
        End Sub
    End Class
End Namespace

Namespace DevComponents.Editors
    Public Class ComboItem
        Public Property Text As String
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class
End Namespace
