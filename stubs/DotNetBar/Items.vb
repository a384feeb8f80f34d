' Stand-in for the DotNetBar library: the items, styles and enums that the program's form names.
' Styling values are kept as plain properties; the controls draw only a few of them.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    Public Enum eBorderSide
        Left
    End Enum

    Public Enum eBorderType
        SingleLine
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    Public Enum eItemAlignment
        Center
    End Enum

    Public Enum eStyle
        OfficeMobile2014
    End Enum

    Public Enum eStyleBackgroundImage
        BottomRight
    End Enum

    Public Enum eStyleBorderType
        Dash
    End Enum

    Public Enum eSuperTabStyle
        Office2010BackstageBlue
    End Enum

    Public Enum eTabStripAlignment
        Left
    End Enum

    ''' <summary>A colour held by reference, so that a style's colour can be set in place.</summary>
    Public Class StyleColor
        Public Property Color As Color
    End Class

    ''' <summary>The look of a control's background, border and text.</summary>
    Public Class ElementStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New StyleColor
        Public Property Border As eBorderType
        Public ReadOnly Property BorderColor As New StyleColor
        Public Property BorderSide As eBorderSide
        Public ReadOnly Property ForeColor As New StyleColor
        Public Property GradientAngle As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomColor As Color
        Public Property BorderBottomWidth As Integer
        Public Property CornerType As eCornerType
        Public Property [Class] As String
    End Class

    Public Class BaseItem
        Public Property Name As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property SubItems As New List(Of BaseItem)
    End Class

    ''' <summary>One entry of a SuperTabControl's strip and the panel it shows.</summary>
    Public Class SuperTabItem
        Inherits BaseItem
        Public Property Text As String
        Public Property Image As Image
        Public Property AttachedControl As Control
        Public Property GlobalItem As Boolean
        Public Property KeyTips As String
        Public Event Click As EventHandler

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>An on/off switch shown on a MetroStatusBar; a click flips Value.</summary>
    Public Class SwitchButtonItem
        Inherits BaseItem
        Public Property Value As Boolean
        Public Property BorderColor As Color
        Public Property ButtonHeight As Integer = 22
        Public Property ButtonWidth As Integer = 66
        Public Property SwitchWidth As Integer = 28
        Public Property ItemAlignment As eItemAlignment
    End Class

    Public Class StyleManager
        Inherits Component
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    Public Class MetroColorGeneratorParameters
        Public ReadOnly CanvasColor As Color
        Public ReadOnly BaseColor As Color

        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Class

End Namespace
