' Stand-in for the DevComponents DotNetBar controls, which no package registry serves. Built on
' plain Windows Forms, it holds only the types and members that the program's forms use. Style and
' colour-scheme settings are kept as plain properties and change nothing on screen.
Namespace DevComponents.DotNetBar

    Public Enum eButtonColor
        Flat
        OrangeWithBackground
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2007
        Windows7
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eSliderLabelPosition
        Left
        Top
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

    ''' <summary>The look of a control's background or caption, as the designers set it.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property TextColorSchemePart As eColorSchemePart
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
    End Class

    Public Class Office2007Form
        Inherits Form
        Public Property EnableGlass As Boolean
    End Class

    ''' <summary>A button whose Tooltip text shows as its tooltip.</summary>
    Public Class ButtonX
        Inherits Button
        Private ReadOnly tip As New ToolTip() With {.ShowAlways = True}

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle

        Public Property Tooltip As String
            Get
                Return tip.GetToolTip(Me)
            End Get
            Set(value As String)
                tip.SetToolTip(Me, value)
            End Set
        End Property
    End Class

    Public Class LabelX
        Inherits Label
    End Class

    Public Class PanelEx
        Inherits Panel
    End Class

    Public Class StyleManager
        Inherits Component
    End Class

    Public Class BubbleBarTab
        Inherits Component
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public Class Highlighter
        Inherits Component
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox
    End Class

    ''' <summary>
    ''' A check box. In RadioButton style a click never clears it, and when it becomes checked it
    ''' clears the other RadioButton-style boxes in the same container, as a radio button does.
    ''' </summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckValueChecked As Object
        Public Property CheckValueIndeterminate As Object
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnClick(e As EventArgs)
            AutoCheck = Not (CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Checked)
            MyBase.OnClick(e)
            AutoCheck = True
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each other As Control In Parent.Controls
                    Dim box = TryCast(other, CheckBoxX)
                    If box IsNot Nothing AndAlso box IsNot Me AndAlso box.CheckBoxStyle = eCheckBoxStyle.RadioButton Then
                        box.Checked = False
                    End If
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>A horizontal slider from 0 to 100 with its Text shown as a label.</summary>
    Public Class Slider
        Inherits Control
        Private ReadOnly caption As New Label() With {.Dock = DockStyle.Left, .TextAlign = ContentAlignment.MiddleLeft}
        ''' <summary>
        ''' The range is fixed at 0 to 100 here, and there is no Minimum or Maximum property to
        ''' change it as the DotNetBar Slider has; assigning Value outside that range throws
        ''' ArgumentOutOfRangeException from the TrackBar.
        ''' </summary>
        Private ReadOnly bar As New TrackBar() With {.Dock = DockStyle.Fill, .AutoSize = False, .Minimum = 0, .Maximum = 100, .TickStyle = TickStyle.None}

        Public Event ValueChanged As EventHandler

        Public Sub New()
            Controls.Add(bar)
            Controls.Add(caption)
            AddHandler bar.ValueChanged, Sub(sender, e) RaiseEvent ValueChanged(Me, e)
        End Sub

        Public Property Value As Integer
            Get
                Return bar.Value
            End Get
            Set(value As Integer)
                bar.Value = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return caption.Text
            End Get
            Set(value As String)
                caption.Text = value
            End Set
        End Property

        Public Property LabelPosition As eSliderLabelPosition
            Get
                Return If(caption.Dock = DockStyle.Top, eSliderLabelPosition.Top, eSliderLabelPosition.Left)
            End Get
            Set(value As eSliderLabelPosition)
                caption.Dock = If(value = eSliderLabelPosition.Top, DockStyle.Top, DockStyle.Left)
            End Set
        End Property

        Public Property LabelWidth As Integer
            Get
                Return caption.Width
            End Get
            Set(value As Integer)
                caption.Width = value
            End Set
        End Property

        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A panel that shows its Text as a caption along its top edge.</summary>
    Public Class GroupPanel
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle()
        Public ReadOnly Property StyleMouseDown As New ElementStyle()
        Public ReadOnly Property StyleMouseOver As New ElementStyle()

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, 0, Width, Font.Height + 4), ForeColor, TextFormatFlags.HorizontalCenter)
        End Sub
    End Class

End Namespace
