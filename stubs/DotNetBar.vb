' Stand-in for DevComponents.DotNetBar, a commercial control suite that can't be had here.
' Only the members that Alert me calls; the controls are the plain Windows Forms ones, and the
' style settings are kept but not drawn.
Namespace DevComponents.DotNetBar

    Public Enum eButtonColor
        BlueWithBackground
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        Metro
        StyleManagerControlled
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

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eOrientation
        Vertical
    End Enum

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property FocusCuesEnabled As Boolean
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A side-menu entry: shown as a button in its ItemPanel, whose Click it raises.</summary>
    Public Class BaseItem
        Inherits Button
    End Class

    Public Class ButtonItem
        Inherits BaseItem
    End Class

    ''' <summary>Shows its items in a column, each as wide as the panel.</summary>
    Public Class ItemPanel
        Inherits FlowLayoutPanel
        Public Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property LayoutOrientation As eOrientation
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
        End Sub

        Public ReadOnly Property Items As ControlCollection
            Get
                Return Controls
            End Get
        End Property

        Public Property ItemSpacing As Integer
            Get
                Return Padding.Top
            End Get
            Set(ByVal value As Integer)
                ' In this stub the spacing becomes padding on all four sides of the panel, and the
                ' getter reads back only the top side; DotNetBar's ItemSpacing is the gap between
                ' neighbouring items.
                Padding = New Padding(value)
            End Set
        End Property

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            For Each item As Control In Controls
                item.Width = ClientSize.Width - Padding.Horizontal - item.Margin.Horizontal
            Next
            MyBase.OnLayout(levent)
        End Sub
    End Class

    Namespace Controls

        Public Class ListViewEx
            Inherits ListView
            Public Property Border As New ElementStyle
            Public Property FocusCuesEnabled As Boolean
        End Class

        ''' <summary>A text box that shows its WatermarkText as a hint while it is empty.</summary>
        Public Class TextBoxX
            Inherits TextBox
            Private ReadOnly hint As New Label With {.AutoSize = True, .ForeColor = SystemColors.GrayText, .Location = New Point(1, 1)}
            Public Property Border As New ElementStyle

            Public Sub New()
                Controls.Add(hint)
                AddHandler hint.Click, Sub() Focus()
            End Sub

            Public Property WatermarkText As String
                Get
                    Return hint.Text
                End Get
                Set(ByVal value As String)
                    hint.Text = value
                End Set
            End Property

            Public Property WatermarkFont As Font
                Get
                    Return hint.Font
                End Get
                Set(ByVal value As Font)
                    hint.Font = value
                End Set
            End Property

            Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
                hint.Visible = TextLength = 0
                MyBase.OnTextChanged(e)
            End Sub
        End Class

        ''' <summary>A panel with its Text as a caption, its controls placed below the caption.</summary>
        Public Class GroupPanel
            Inherits GroupBox
            Public Property CanvasColor As Color
            Public Property ColorSchemeStyle As eDotNetBarStyle
            Public Property Style As New ElementStyle
            Public Property StyleMouseDown As New ElementStyle
            Public Property StyleMouseOver As New ElementStyle

            Private placed As Boolean

            Protected Overrides Sub OnCreateControl()
                ' Once only: a dialog shown again creates its controls again.
                For Each item As Control In Controls
                    If Not placed Then item.Top += FontHeight
                Next
                placed = True
                MyBase.OnCreateControl()
            End Sub
        End Class
    End Namespace
End Namespace
