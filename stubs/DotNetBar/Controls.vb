' Stand-in for the DotNetBar library: its panel, label, button, text box and slider, each built on
' the Windows Forms control it resembles.
Imports System.Drawing.Drawing2D
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar

    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using pen As New Pen(Style.BorderColor.Color)
                e.Graphics.DrawLine(pen, 0, 0, 0, Height)
            End Using
        End Sub
    End Class

    ''' <summary>A label whose text may carry markup such as &lt;font color="#0072BC"&gt;.</summary>
    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property FontBold As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property TextAlignment As StringAlignment

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ' The text is drawn in the colour of its font tag, with every tag left out.
            Dim tag As Match = Regex.Match(Text, "<font color=""(#[0-9A-Fa-f]{6})"">")
            Dim color As Color = If(tag.Success, ColorTranslator.FromHtml(tag.Groups(1).Value), ForeColor)
            Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter
            If TextAlignment = StringAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
            If TextAlignment = StringAlignment.Far Then flags = flags Or TextFormatFlags.Right
            TextRenderer.DrawText(e.Graphics, Regex.Replace(Text, "<[^>]*>", ""), Font, ClientRectangle, color, flags)
            If BackgroundStyle.BorderBottomWidth > 0 Then
                Using pen As New Pen(BackgroundStyle.BorderBottomColor, BackgroundStyle.BorderBottomWidth)
                    pen.DashStyle = DashStyle.Dash
                    e.Graphics.DrawLine(pen, 0, Height - 1, Width, Height - 1)
                End Using
            End If
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean
    End Class

    ''' <summary>
    ''' A track with a thumb at Value between 0 and Maximum, and Text as a label of LabelWidth on its
    ''' left. Value takes any integer; the thumb stays inside the track.
    ''' </summary>
    Public Class Slider
        Inherits Control
        Private Const ThumbWidth As Integer = 8
        Private currentValue As Integer
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property LabelWidth As Integer
        Public Property Maximum As Integer = 100
        Public Property Style As eDotNetBarStyle
        Public Property TextColor As Color

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>
        ''' Setting Value only stores it and repaints, and this stub handles no mouse input, so the
        ''' thumb moves only when code sets Value, unlike the DotNetBar Slider, which the user
        ''' drags.
        ''' </summary>
        Public Property Value As Integer
            Get
                Return currentValue
            End Get
            Set(value As Integer)
                currentValue = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, 0, LabelWidth, Height), TextColor, TextFormatFlags.VerticalCenter)
            Dim trackWidth As Integer = Math.Max(Width - LabelWidth, ThumbWidth)
            e.Graphics.FillRectangle(Brushes.Silver, LabelWidth, Height \ 2 - 2, trackWidth, 4)
            Dim fraction As Double = If(Maximum > 0, Math.Min(Math.Max(currentValue, 0), Maximum) / Maximum, 0)
            Dim x As Integer = LabelWidth + CInt(fraction * (trackWidth - ThumbWidth))
            e.Graphics.FillRectangle(Brushes.SteelBlue, x, 0, ThumbWidth, Height)
        End Sub
    End Class

End Namespace
