Imports DevComponents.DotNetBar

Public Class WindowTests

    <Fact>
    Public Sub ShowsFirmwareFirstAndBootOnItsEntry()
        Using form As Form1 = ProgramWindow.Open()
            Dim strip As SuperTabControl = Find(Of SuperTabControl)(form, "superTabControl1")
            Assert.Equal(New String() {"FIRMWARE", "BOOT", "RECOVERY"}, strip.Tabs.ConvertAll(Function(tab) DirectCast(tab, SuperTabItem).Text).ToArray())
            Assert.True(Find(Of Control)(form, "superTabControlPanel3").Visible)
            Assert.False(Find(Of Control)(form, "superTabControlPanel4").Visible)

            ' ClickTab clicks at x 80, y 30 + 1 × 48 = 78, which should land on the second strip
            ' entry, BOOT.
            ClickTab(form, 1)

            ' The click must swap the panels: panel 4 appears and panel 3, shown at start, is
            ' hidden.
            Assert.True(Find(Of Control)(form, "superTabControlPanel4").Visible)
            Assert.False(Find(Of Control)(form, "superTabControlPanel3").Visible)
            ' Open made the program's folder the current one, and the BOOT box is expected to show
            ' that folder.
            Assert.Equal(Folder, Find(Of TextBox)(form, "txtbootfd").Text)
        End Using
    End Sub

End Class
