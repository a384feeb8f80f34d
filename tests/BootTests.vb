''' <summary>The BOOT and RECOVERY tabs' jobs, run on a boot image the test makes with abootimg.</summary>
Public Class BootTests

    ''' <summary>
    ''' Every file and folder name these tests make or expect in the working folder: the images,
    ''' what abootimg extracts and the unpacked ramdisk; each test passes the list to
    ''' ProgramWindow.Open.
    ''' </summary>
    Private Shared ReadOnly Leftovers() As String = {"boot.img", "boot-old.img", "boot-new.img", "recovery.img", "bootimg.cfg", "zImage", "initrd.img", "stage2.img", "ramdisk"}
    ''' <summary>
    ''' Positions handed to ClickTab; Unpack also compares against BootTab to decide whether to make
    ''' boot.img or recovery.img.
    ''' </summary>
    Private Const BootTab As Integer = 1
    Private Const RecoveryTab As Integer = 2

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so each test gets its own
    ''' InputFolder result and its own kernel path.
    ''' </summary>
    Private ReadOnly inputs As String = InputFolder()
    Private ReadOnly kernel As String = Path.Combine(inputs, "kernel")

    ''' <summary>Makes a boot image of a small kernel file and a ramdisk holding init.rc.</summary>
    Private Function MakeBootImage(name As String) As String
        ' A second call in the same test reuses this folder and rewrites the same kernel, so a
        ' boot and a recovery image made in one test share their contents.
        Dim ramdisk As String = Path.Combine(inputs, "ramdisk")
        Directory.CreateDirectory(ramdisk)
        File.WriteAllText(Path.Combine(ramdisk, "init.rc"), "on boot")
        ' 5000 bytes counting 0 to 250 and starting over (byte 251 is 0 again), so a kernel that
        ' came back shifted or cut short fails the byte-for-byte checks in Inspect and
        ' UnpacksBoot.
        File.WriteAllBytes(kernel, Enumerable.Range(0, 5000).Select(Function(i) CByte(i Mod 251)).ToArray())
        ' The folder's contents are packed as a gzip-compressed newc cpio archive and written one
        ' level up, as initrd.img in inputs, where the abootimg call below reads it.
        Run("sh", "-c ""cd '" & ramdisk & "' && find . | cpio --quiet -o -H newc | gzip > ../initrd.img""")
        Dim image As String = Path.Combine(inputs, name)
        Run("abootimg", "--create """ & image & """ -k """ & kernel & """ -r """ & Path.Combine(inputs, "initrd.img") & """")
        Return image
    End Function

    ''' <summary>Takes an image apart as abootimg does and lists its ramdisk's files.</summary>
    Private Function Inspect(image As String) As String
        Dim check As String = Path.Combine(inputs, "check")
        Directory.CreateDirectory(check)
        ' abootimg -x writes zImage and initrd.img into check; the cpio listing of the
        ' decompressed ramdisk becomes the result, so callers can look for a file name in it.
        Dim files As String = Run("sh", "-c ""cd '" & check & "' && abootimg -x '" & image & "' >/dev/null && zcat initrd.img | cpio --quiet -t""")
        Assert.Equal(File.ReadAllBytes(kernel), File.ReadAllBytes(Path.Combine(check, "zImage")))
        Return files
    End Function

    ''' <summary>
    ''' Waits on BackgroundWorker4 whichever tab is used, so the recovery tests rely on Start6
    ''' running its unpack on that same worker.
    ''' </summary>
    Private Sub Unpack(form As Form1, tab As Integer, box As String, start As String)
        ClickTab(form, tab)
        SetText(form, box, MakeBootImage(If(tab = BootTab, "boot.img", "recovery.img")))
        Click(form, start)
        WaitFor(form.BackgroundWorker4)
    End Sub

    <Fact>
    Public Sub UnpacksBoot()
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            Unpack(form, BootTab, "txtboot", "Start4")

            ' Unpacking leaves boot-old.img in place of boot.img, and turns Start4 off and Start5
            ' on, so that the next step can only be a repack.
            Assert.True(File.Exists("boot-old.img"))
            Assert.False(File.Exists("boot.img"))
            Assert.Equal(File.ReadAllBytes(kernel), File.ReadAllBytes("zImage"))
            Assert.Equal("on boot", File.ReadAllText(Path.Combine("ramdisk", "init.rc")))
            Assert.False(Find(Of Button)(form, "Start4").Enabled)
            Assert.True(Find(Of Button)(form, "Start5").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RepacksBootWithEditedRamdisk()
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            Unpack(form, BootTab, "txtboot", "Start4")
            ' New Byte(200000) gives 200001 zero bytes, since the number is the upper bound; the
            ' repacked ramdisk must list this added file.
            File.WriteAllBytes(Path.Combine("ramdisk", "added.bin"), New Byte(200000) {})

            Click(form, "Start5")
            WaitFor(form.BackgroundWorker5)

            ' A successful repack removes boot-old.img and writes boot.img under Folder, and
            ' Inspect also checks that this image still carries the original kernel.
            Assert.False(File.Exists("boot-old.img"))
            Assert.Contains("added.bin", Inspect(Path.Combine(Folder, "boot.img")))
            Assert.True(Find(Of Button)(form, "Start4").Enabled)
            Assert.False(Find(Of Button)(form, "Start5").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub FailedRepackKeepsTheUnpackedImage()
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            Unpack(form, BootTab, "txtboot", "Start4")
            ' With the unpacked ramdisk gone the repack cannot succeed; the job must then keep
            ' boot-old.img and enable Start4 again.
            Directory.Delete("ramdisk", True)

            Click(form, "Start5")
            WaitFor(form.BackgroundWorker5)

            Assert.True(File.Exists("boot-old.img"))
            Assert.True(Find(Of Button)(form, "Start4").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub UnpacksRecoveryAsBoot()
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            Unpack(form, RecoveryTab, "txtrec", "Start6")

            ' A recovery image is unpacked under the same names as a boot image, boot-old.img and
            ' ramdisk, and recovery.img is gone afterwards just as boot.img is.
            Assert.True(File.Exists("boot-old.img"))
            Assert.False(File.Exists("recovery.img"))
            Assert.Equal("on boot", File.ReadAllText(Path.Combine("ramdisk", "init.rc")))
            Assert.False(Find(Of Button)(form, "Start6").Enabled)
            Assert.True(Find(Of Button)(form, "Start7").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RecoveryStartThatUnpacksNothingKeepsBootImg()
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            ClickTab(form, RecoveryTab)
            ' A boot.img is placed in the working folder first; each failed Start6 below, first
            ' with an empty box and then with the tool missing, must leave it there.
            File.Copy(MakeBootImage("boot.img"), "boot.img")
            SetText(form, "txtrec", "")
            ClickPastMessage(form, "Start6")
            Assert.True(File.Exists("boot.img"), "recovery box empty")

            ' Moving tool\bootimg.exe away leaves the recovery job without its tool; the Finally
            ' block puts it back even when the assertion fails, so later tests still find it.
            File.Move("tool\bootimg.exe", "bootimg.exe.away")
            Try
                File.Copy(MakeBootImage("recovery.img"), "recovery.img")
                ClickPastMessage(form, "Start6")
                Assert.True(File.Exists("boot.img"), "tool missing")
            Finally
                File.Move("bootimg.exe.away", "tool\bootimg.exe")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub RepacksRecovery()
        Using form As Form1 = ProgramWindow.Open(Leftovers)
            Unpack(form, RecoveryTab, "txtrec", "Start6")

            ' The recovery repack runs on BackgroundWorker6 and writes recovery.img under Folder,
            ' whose ramdisk must still hold init.rc.
            Click(form, "Start7")
            WaitFor(form.BackgroundWorker6)

            Assert.False(File.Exists("boot-old.img"))
            Assert.Contains("init.rc", Inspect(Path.Combine(Folder, "recovery.img")))
            Assert.True(Find(Of Button)(form, "Start6").Enabled)
        End Using
    End Sub

End Class
