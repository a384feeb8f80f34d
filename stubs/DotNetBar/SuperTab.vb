' Stand-in for the DotNetBar library: a tab control with its strip of entries on the left. Clicking
' an entry shows that item's panel, hides the others and raises the item's Click event.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    ''' <summary>The sizes of the space around an entry's image and text.</summary>
    Public Class PaddingInfo
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
    End Class

    ''' <summary>The menu and close boxes a tab control may show beside its strip.</summary>
    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property BackgroundImagePosition As eStyleBackgroundImage
        Public Property TabItem As SuperTabItem
    End Class

    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' Strip width and entry height are fixed, and TabAlignment and ReorderTabsEnabled are
        ''' ignored, so the strip always sits on the left and entries cannot be dragged, unlike the
        ''' DotNetBar SuperTabControl, which places its strip by TabAlignment and lets the user
        ''' reorder tabs when ReorderTabsEnabled is set.
        ''' </summary>
        Private Const StripWidth As Integer = 176
        Private Const EntryHeight As Integer = 40
        Private ReadOnly StripColor As Color = Color.FromArgb(1, 115, 199)
        Private selectedIndex As Integer
        Public ReadOnly Property Tabs As New List(Of BaseItem)
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public ReadOnly Property ItemPadding As New PaddingInfo
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        Public Property TabAlignment As eTabStripAlignment
        Public Property TabHorizontalSpacing As Integer
        Public Property TabVerticalSpacing As Integer
        Public Property TabStyle As eSuperTabStyle

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>The panels fill the space right of the strip.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(StripWidth, 0, Math.Max(Width - StripWidth, 0), Height)
            End Get
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return selectedIndex
            End Get
            Set(value As Integer)
                selectedIndex = value
                ShowSelected()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowSelected()
        End Sub

        Private Sub ShowSelected()
            For i As Integer = 0 To Tabs.Count - 1
                Dim item As SuperTabItem = TryCast(Tabs(i), SuperTabItem)
                If item IsNot Nothing AndAlso item.AttachedControl IsNot Nothing Then
                    item.AttachedControl.Visible = (i = selectedIndex)
                End If
            Next
            Invalidate()
        End Sub

        Private Function EntryBounds(index As Integer) As Rectangle
            Return New Rectangle(0, TabVerticalSpacing + index * (EntryHeight + TabVerticalSpacing), StripWidth, EntryHeight)
        End Function

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For i As Integer = 0 To Tabs.Count - 1
                Dim item As SuperTabItem = TryCast(Tabs(i), SuperTabItem)
                If item IsNot Nothing AndAlso item.Visible AndAlso EntryBounds(i).Contains(e.Location) Then
                    SelectedTabIndex = i
                    item.RaiseClick()
                End If
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using strip As New SolidBrush(StripColor)
                e.Graphics.FillRectangle(strip, 0, 0, StripWidth, Height)
            End Using
            For i As Integer = 0 To Tabs.Count - 1
                Dim item As SuperTabItem = TryCast(Tabs(i), SuperTabItem)
                If item Is Nothing OrElse Not item.Visible Then Continue For
                Dim bounds As Rectangle = EntryBounds(i)
                Dim textColor As Color = Color.White
                If i = selectedIndex Then
                    e.Graphics.FillRectangle(Brushes.White, bounds)
                    textColor = StripColor
                End If
                Dim x As Integer = ItemPadding.Left
                If item.Image IsNot Nothing Then
                    e.Graphics.DrawImage(item.Image, x, bounds.Y + (EntryHeight - 32) \ 2, 32, 32)
                    x += 32 + ItemPadding.Right
                End If
                Dim font As Font = If(i = selectedIndex, SelectedTabFont, TabFont)
                TextRenderer.DrawText(e.Graphics, item.Text, If(font, Me.Font), New Rectangle(x, bounds.Y, StripWidth - x, EntryHeight), textColor, TextFormatFlags.VerticalCenter)
            Next
        End Sub
    End Class

End Namespace
