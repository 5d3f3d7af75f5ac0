' Stand-in for DevComponents.DotNetBar, which no package registry serves. It holds only the types and
' members that Form1 uses, each built on the matching System.Windows.Forms control, which does the work.
' Style members only keep their values.
Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2007
    End Enum

    Public Enum eBarType
        StatusBar
    End Enum

    Public Enum eBorderType
        Sunken
    End Enum

    Public Enum eCornerType
        Square
        Rounded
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

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    ''' <summary>The style settings of a control: plain values, kept as set.</summary>
    Public Class ItemStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>A menu or status bar; its items are menu items.</summary>
    Public Class Bar
        Inherits MenuStrip
        Implements System.ComponentModel.ISupportInitialize

        Public Property AntiAlias As Boolean
        Public Property BarType As eBarType
        Public Property ItemSpacing As Integer
        Public Property Style As eDotNetBarStyle

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BaseItem
        Inherits ToolStripMenuItem

        Public Property BeginGroup As Boolean
    End Class

    ''' <summary>A menu entry: with sub-items a click opens them, else it raises Click.</summary>
    Public Class ButtonItem
        Inherits BaseItem

        Public Property AutoExpandOnClick As Boolean
        Public Property ShowSubItems As Boolean

        Public ReadOnly Property SubItems As ToolStripItemCollection
            Get
                Return DropDownItems
            End Get
        End Property
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Public Property BorderType As eBorderType
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle

        ' Grows to fit its text: Mono draws no text in a button too low for it.
        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ItemStyle

        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ItemStyle
        Public Property PreventEnterBeep As Boolean
    End Class

    ''' <summary>A framed container with its Text as a caption centred at its top.</summary>
    Public Class GroupPanel
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ItemStyle
        Public ReadOnly Property StyleMouseDown As New ItemStyle
        Public ReadOnly Property StyleMouseOver As New ItemStyle

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, 0, Width, Font.Height), ForeColor, TextFormatFlags.HorizontalCenter)
        End Sub
    End Class

    ''' <summary>A check box; with CheckBoxStyle RadioButton, a radio choice among its siblings of that style.</summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Public ReadOnly Property BackgroundStyle As New ItemStyle
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If CheckBoxStyle = eCheckBoxStyle.RadioButton Then Checked = True Else MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If Checked AndAlso CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each tOther In Parent.Controls.OfType(Of CheckBoxX)()
                    If tOther IsNot Me AndAlso tOther.CheckBoxStyle = CheckBoxStyle Then tOther.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

End Namespace
