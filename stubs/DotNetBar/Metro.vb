' Stand-in for the DotNetBar library: the Metro form, the caption bar at its top and the status bar
' with its switches at its bottom.
Imports System.Linq

Namespace DevComponents.DotNetBar.Metro

    Public Class MetroAppForm
        Inherits Form
        Private isSizable As Boolean = True

        ''' <summary>False gives the form a fixed border.</summary>
        Public Property Sizable As Boolean
            Get
                Return isSizable
            End Get
            Set(value As Boolean)
                isSizable = value
                FormBorderStyle = If(value, System.Windows.Forms.FormBorderStyle.Sizable, System.Windows.Forms.FormBorderStyle.FixedSingle)
            End Set
        End Property
    End Class

    ''' <summary>Texts of the shell's own menus and dialogs.</summary>
    Public Class MetroShellSystemText
        Public Property MaximizeRibbonText As String
        Public Property MinimizeRibbonText As String
        Public Property QatAddItemText As String
        Public Property QatCustomizeMenuLabel As String
        Public Property QatCustomizeText As String
        Public Property QatDialogAddButton As String
        Public Property QatDialogCancelButton As String
        Public Property QatDialogCaption As String
        Public Property QatDialogCategoriesLabel As String
        Public Property QatDialogOkButton As String
        Public Property QatDialogPlacementCheckbox As String
        Public Property QatDialogRemoveButton As String
        Public Property QatPlaceAboveRibbonText As String
        Public Property QatPlaceBelowRibbonText As String
        Public Property QatRemoveItemText As String
    End Class

    ''' <summary>The bar at the top of the form; it shows the form's title.</summary>
    Public Class MetroShell
        Inherits Control
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property SystemText As New MetroShellSystemText
        Public Property CanCustomize As Boolean
        Public Property CaptionVisible As Boolean
        Public Property HelpButtonText As String
        Public Property HelpButtonVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property SettingsButtonVisible As Boolean
        Public Property TabStripFont As Font
        Public Property UseCustomizeDialog As Boolean

        ''' <summary>
        ''' Only the form's title is drawn: HelpButtonVisible and SettingsButtonVisible change
        ''' nothing in this stub, whereas the DotNetBar MetroShell shows its help and settings
        ''' buttons when they are set visible.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If CaptionVisible AndAlso FindForm() IsNot Nothing Then
                TextRenderer.DrawText(e.Graphics, FindForm().Text, If(TabStripFont, Font), ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    ''' <summary>The bar at the bottom of the form; it shows its switches, centred, and a click flips one.</summary>
    Public Class MetroStatusBar
        Inherits Control
        Public ReadOnly Property Items As New List(Of BaseItem)
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String
        Public Property ResizeHandleVisible As Boolean

        Private Function SwitchBounds() As Dictionary(Of SwitchButtonItem, Rectangle)
            Dim bounds As New Dictionary(Of SwitchButtonItem, Rectangle)
            Dim switches As List(Of SwitchButtonItem) = Items.OfType(Of SwitchButtonItem)().Where(Function(s) s.Visible).ToList()
            Dim x As Integer = (Width - switches.Sum(Function(s) s.ButtonWidth)) \ 2
            For Each switch As SwitchButtonItem In switches
                bounds(switch) = New Rectangle(x, (Height - switch.ButtonHeight) \ 2, switch.ButtonWidth, switch.ButtonHeight)
                x += switch.ButtonWidth
            Next
            Return bounds
        End Function

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each pair As KeyValuePair(Of SwitchButtonItem, Rectangle) In SwitchBounds()
                If pair.Value.Contains(e.Location) Then
                    pair.Key.Value = Not pair.Key.Value
                    Invalidate()
                End If
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each pair As KeyValuePair(Of SwitchButtonItem, Rectangle) In SwitchBounds()
                Dim switch As SwitchButtonItem = pair.Key
                Dim bounds As Rectangle = pair.Value
                e.Graphics.FillRectangle(If(switch.Value, Brushes.SteelBlue, Brushes.Gainsboro), bounds)
                Dim knobX As Integer = If(switch.Value, bounds.Right - switch.SwitchWidth, bounds.X)
                e.Graphics.FillRectangle(Brushes.DimGray, knobX, bounds.Y, switch.SwitchWidth, bounds.Height)
                Dim textBounds As New Rectangle(If(switch.Value, bounds.X, bounds.X + switch.SwitchWidth), bounds.Y, bounds.Width - switch.SwitchWidth, bounds.Height)
                TextRenderer.DrawText(e.Graphics, If(switch.Value, "ON", "OFF"), Font, textBounds, If(switch.Value, Color.White, Color.Black), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub
    End Class

End Namespace
