Imports DevComponents.DotNetBar.Controls

''' <summary>The FIRMWARE tab's jobs, each started from its START button with inputs the test makes.</summary>
Public Class FirmwareTests

    ''' <summary>
    ''' One file_contexts rule giving /system and everything below it the system_file label; the dat
    ''' jobs are handed this file with their inputs.
    ''' </summary>
    Private Const FileContexts As String = "/system(/.*)? u:object_r:system_file:s0" & vbLf
    ''' <summary>
    ''' Names of what these tests' jobs write or read in the working folder; every test here but the
    ''' slider one passes them to ProgramWindow.Open.
    ''' </summary>
    Private Shared ReadOnly Leftovers() As String = {"system", "system.img", "system.img.ext4", "system.new.dat", "system.transfer.list", "file_contexts"}

    ''' <summary>A folder of files such as a system partition holds.</summary>
    Private Shared Function MakeFiles(inputs As String) As String
        ' Two small files, one in a subfolder, whose contents the tests read back to prove that a
        ' conversion kept both the tree and the data.
        Dim files As String = Path.Combine(inputs, "files")
        Directory.CreateDirectory(Path.Combine(files, "app"))
        File.WriteAllText(Path.Combine(files, "app", "a.txt"), "first")
        File.WriteAllText(Path.Combine(files, "build.prop"), "ro.build.version.release=6.0")
        Return files
    End Function

    Private Shared Function MakeImage(inputs As String) As String
        Dim image As String = Path.Combine(inputs, "ext4.img")
        ' -d fills the new ext4 file system from the folder, -F lets mke2fs write to a regular
        ' file, and 8M with 4096-byte blocks gives 8 × 1024 × 1024 / 4096 = 2048 blocks.
        Run("mke2fs", "-q -F -t ext4 -b 4096 -d """ & MakeFiles(inputs) & """ """ & image & """ 8M")
        Return image
    End Function

    Private Shared Function ReadFromImage(image As String, name As String) As String
        ' debugfs prints the named file straight from the image, so the check needs no mount.
        Return Run("debugfs", "-R ""cat " & name & """ """ & image & """")
    End Function

    ''' <summary>
    ''' Writes a version 4 transfer list of the given blocks and commands, and file_contexts, beside
    ''' the inputs' system.new.dat, and names the three in the Android 5 boxes.
    ''' </summary>
    Private Shared Sub FillAndroid5(form As Form1, inputs As String, blocks As Long, commands As String)
        ' The four header lines are the version, the total of blocks written and two stash values,
        ' both 0; each command range is a count of numbers and then start,end pairs with the end
        ' left out, so new 2,0,2048 writes blocks 0 to 2047.
        File.WriteAllText(Path.Combine(inputs, "system.transfer.list"), "4" & vbLf & blocks & vbLf & "0" & vbLf & "0" & vbLf & commands)
        File.WriteAllText(Path.Combine(inputs, "file_contexts"), FileContexts)
        SetText(form, "txtnewdat", Path.Combine(inputs, "system.new.dat"))
        SetText(form, "txtlist", Path.Combine(inputs, "system.transfer.list"))
        SetText(form, "txtcontexts", Path.Combine(inputs, "file_contexts"))
    End Sub

    <Fact>
    Public Sub Android5TurnsDatIntoImageAndFolder()
        Dim inputs As String = InputFolder()
        Dim image As String = MakeImage(inputs)
        ' 2048 for the 8M image made above.
        Dim blocks As Long = New FileInfo(image).Length \ 4096
        ' The raw image itself serves as system.new.dat, so erasing and then writing every block
        ' from it must rebuild the image byte for byte.
        File.Copy(image, Path.Combine(inputs, "system.new.dat"))
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            FillAndroid5(form, inputs, blocks, "erase 2,0," & blocks & vbLf & "new 2,0," & blocks & vbLf)

            Click(form, "Start1")
            WaitFor(form.BackgroundWorker1)

            ' Start1 must give back the same bytes as system.img under Folder and also extract its
            ' files into a system folder; afterwards both Start1 and Start3 are enabled again.
            Assert.Equal(File.ReadAllBytes(image), File.ReadAllBytes(Path.Combine(Folder, "system.img")))
            Assert.Equal("first", File.ReadAllText(Path.Combine(Folder, "system", "app", "a.txt")))
            Assert.True(Find(Of Button)(form, "Start1").Enabled)
            Assert.True(Find(Of Button)(form, "Start3").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub FailedConversionEndsWithTheButtonsEnabled()
        Dim inputs As String = InputFolder()
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            File.WriteAllText(Path.Combine(inputs, "system.new.dat"), "")
            ' A damaged list: its one range ends before it starts, so sdat2img writes no image.
            FillAndroid5(form, inputs, 1, "new 2,1,0" & vbLf)

            Click(form, "Start1")
            WaitFor(form.BackgroundWorker1)

            ' A failed run must leave no system.img.ext4 behind and must still give its START
            ' button back.
            Assert.False(File.Exists("system.img.ext4"))
            Assert.True(Find(Of Button)(form, "Start1").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Android4ExtractsSparseImage()
        Dim inputs As String = InputFolder()
        Dim sparse As String = Path.Combine(inputs, "system.img")
        ' Start2 is given a sparse image, made from the raw ext4 image by img2simg.
        Run("img2simg", """" & MakeImage(inputs) & """ """ & sparse & """")
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            SetText(form, "txtimage", sparse)

            Click(form, "Start2")
            WaitFor(form.BackgroundWorker2)

            Assert.Equal("ro.build.version.release=6.0", File.ReadAllText(Path.Combine(Folder, "system", "build.prop")))
            Assert.True(Find(Of Button)(form, "Start2").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BuildsSparseImageOfTypedSize()
        Dim files As String = MakeFiles(InputFolder())
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            SetText(form, "txtsys", files)
            ' lblResult is a text box holding the size; typing 6x4 must leave only 64, so keys
            ' other than digits are dropped.
            Dim size As TextBox = Find(Of TextBox)(form, "lblResult")
            size.Clear()
            Type(size, "6x4")
            Assert.Equal("64", size.Text)

            Click(form, "Start3")
            WaitFor(form.BackgroundWorker3)

            Dim image As String = Path.Combine(Folder, "system.img")
            ' The built image must begin with these four header bytes and go back through simg2img
            ' to a raw image of the typed size: 64 gives 64 × 1024 × 1024 = 67108864 bytes.
            Assert.Equal(New Byte() {&H3A, &HFF, &H26, &HED}, File.ReadAllBytes(image).Take(4).ToArray())
            Run("simg2img", """" & image & """ system.img.ext4")
            Assert.Equal(64L * 1024 * 1024, New FileInfo("system.img.ext4").Length)
            Assert.Equal("first", ReadFromImage("system.img.ext4", "/app/a.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub BuildsDatWithTransferList()
        Dim files As String = MakeFiles(InputFolder())
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            ' The dat build is given a file_contexts in the working folder, written after the
            ' window opens; without one, Start3 stops with the message checked in
            ' MissingInputsAreNamedInTheirBoxesAndStartNothing.
            File.WriteAllText("file_contexts", FileContexts)
            SetText(form, "txtsys", files)
            SetText(form, "lblResult", "64")
            ' RadioButton2 switches Start3 from the sparse image to the dat output, which is
            ' checked by turning it back into an image with sdat2img.
            form.RadioButton2.Checked = True

            Click(form, "Start3")
            WaitFor(form.BackgroundWorker3)

            ' The tool's own sdat2img turns the transfer list and new.dat that Start3 wrote back
            ' into system.img.ext4, which must still hold a.txt.
            Run(Path.Combine(Folder, "tool", "sdat2img.exe"), "system.transfer.list system.new.dat file_contexts")
            Assert.Equal("first", ReadFromImage("system.img.ext4", "/app/a.txt"))
            Assert.True(Find(Of Button)(form, "Start3").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub MissingInputsAreNamedInTheirBoxesAndStartNothing()
        Dim inputs As String = InputFolder()
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            File.WriteAllText(Path.Combine(inputs, "system.new.dat"), "")
            SetText(form, "txtnewdat", Path.Combine(inputs, "system.new.dat"))
            SetText(form, "txtlist", Path.Combine(inputs, "system.transfer.list"))
            SetText(form, "txtimage", Path.Combine(inputs, "system.img"))
            SetText(form, "txtsys", Path.Combine(inputs, "system"))

            ' Each START here finds a missing input and writes a message into the box concerned
            ' instead of starting a job; the existing system.new.dat lets Start1 get as far as the
            ' missing list.
            Click(form, "Start1")
            Click(form, "Start2")
            Click(form, "Start3")

            Assert.Equal("Not file 'system.transfer.list'", Find(Of TextBox)(form, "txtlist").Text)
            Assert.Equal("Not file", Find(Of TextBox)(form, "txtimage").Text)
            Assert.Equal("Not Folder", Find(Of TextBox)(form, "txtsys").Text)
            ' With RadioButton2 set and an existing folder, Start3 still stops, this time asking
            ' for file_contexts.
            form.RadioButton2.Checked = True
            SetText(form, "txtsys", inputs)
            Click(form, "Start3")
            Assert.Equal("Copy file 'file_contexts' into same fodel", Find(Of TextBox)(form, "txtsys").Text)
            Assert.False(form.BackgroundWorker1.IsBusy OrElse form.BackgroundWorker2.IsBusy OrElse form.BackgroundWorker3.IsBusy)
            Assert.True(Find(Of Button)(form, "Start1").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DraggingTheSliderKeepsTheSizeBetween500And2560()
        ' Opened without a list of leftovers, since only the window's slider and size box are
        ' used.
        Using form As Form1 = ProgramWindow.Open()
            Dim slider As Slider = form.Slider1
            ' Slider itself overrides no mouse handler, so these calls only raise the control's
            ' mouse events, and lblResult and Value change through whatever handles them. Pressing
            ' at the left end gives 500, dragging to three widths past the right end stops at
            ' 2560, and moving after the button is released changes nothing.
            Mouse(slider, "OnMouseDown", 0, 5)
            Assert.Equal("500", form.lblResult.Text)
            Mouse(slider, "OnMouseMove", slider.Width * 3, 5)
            Mouse(slider, "OnMouseUp", slider.Width * 3, 5)
            Assert.Equal("2560", form.lblResult.Text)
            Assert.Equal(2560, slider.Value)
            Mouse(slider, "OnMouseMove", 0, 5)
            Assert.Equal("2560", form.lblResult.Text)
        End Using
    End Sub

End Class
