' Drives command-line tools kept in a tool folder under the startup path. They turn a
' system.new.dat and its transfer list into system.img and extract it, build an image back from a
' folder with make_ext4fs, and unpack and repack boot and recovery images with bootimg. Each Start
' handler checks its inputs on the UI thread, disables the Start buttons, shows a progress picture
' and starts a BackgroundWorker. That worker runs its tools one after another, waiting for each to
' exit, and touches controls only through Invoke. Text boxes carry paths into the workers, the cmd
' control decides whether tool windows appear, and files left in the current directory carry state
' from unpack to repack.
Imports System.IO
Imports System.Threading
Imports System.ComponentModel
Public Class Form1

    ''' <summary>
    ''' Current slider value in megabytes; it starts at 2048 and SetValue keeps it between
    ''' MinimumValue and MaximumValue.
    ''' </summary>
    Private SliderValue As Single = 2048
    Private Const MinimumValue As Single = 500
    Private Const MaximumValue As Single = 2560
    ''' <summary>
    ''' True only between MouseDown and MouseUp on Slider1, so MouseMove changes the value only
    ''' while the user drags.
    ''' </summary>
    Private MouseIsDown As Boolean = False
    Private success As Object = False

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Ends every running process with these names when the window closes, so a tool started by a
    ''' worker is not left running; because KillApp matches by name, same-named processes started
    ''' elsewhere end too.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        KillApp("make_ext4fs")
        KillApp("Imgextractor")
        KillApp("sdat2img")
    End Sub

    ''' <summary>
    ''' The list and contexts boxes are filled from the chosen file's folder only when
    ''' system.transfer.list is there; for C:\rom\system.new.dat they become
    ''' C:\rom\system.transfer.list and C:\rom\file_contexts. file_contexts itself is not checked
    ''' here; Start1 checks it.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Dim folder As String = ""

        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        openFileDialog.Filter = "DAT Fie|*.dat"
        openFileDialog.Multiselect = False
        openFileDialog.RestoreDirectory = True
        If (openFileDialog.ShowDialog() = DialogResult.OK) Then
            txtnewdat.Text = openFileDialog.FileName
            folder = System.IO.Path.GetDirectoryName(openFileDialog.FileName)
            If File.Exists(folder & "\system.transfer.list") Then
                txtlist.Text = folder & "\system.transfer.list"
                txtcontexts.Text = folder & "\file_contexts"
            End If
        End If
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        openFileDialog.Filter = "LIST Fie|*.list"
        openFileDialog.Multiselect = False
        openFileDialog.RestoreDirectory = True
        If (openFileDialog.ShowDialog() = DialogResult.OK) Then
            txtlist.Text = openFileDialog.FileName
        End If
    End Sub

    ''' <summary>
    ''' Checks the tool, then the three inputs in order, stopping at the first one missing. A
    ''' missing input's box is overwritten with a message, so another click fails the same way until
    ''' a real path is chosen.
    ''' </summary>
    Private Sub Start1_Click(sender As Object, e As EventArgs) Handles Start1.Click
        If Not File.Exists(Application.StartupPath & "\tool\sdat2img.exe") Then
            MessageBox.Show("Not file ""tool\sdat2img.exe""", "Erro")
        Else
            If Not File.Exists(txtnewdat.Text) Then
                txtnewdat.Text = "Not file 'system.new.dat'"
                Exit Sub

            End If

            If Not File.Exists(txtlist.Text) Then
                txtlist.Text = "Not file 'system.transfer.list'"
                Exit Sub

            End If

            If Not File.Exists(txtcontexts.Text) Then
                txtcontexts.Text = "Not file 'file_contexts'"
                Exit Sub

            End If
            KillApp("sdat2img")
            ' All three Start buttons stay disabled until the worker finishes, which keeps a
            ' second RunWorkerAsync off a busy worker, where it would throw.
            Start1.Enabled = False
            Start2.Enabled = False
            Start3.Enabled = False
            PictureBox1.Visible = True
            BackgroundWorker1.RunWorkerAsync()

        End If
    End Sub
    ''' <summary>
    ''' Kills every process whose name matches, given without the .exe extension; when none match,
    ''' GetProcessesByName returns an empty array and the loop does nothing.
    ''' </summary>
    Public Sub KillApp(ByVal name As String)
        Dim prc() As Process
        prc = Process.GetProcessesByName(name)
        For Each prc_ As Process In prc
            prc_.Kill()
        Next
    End Sub

    ''' <summary>
    ''' Same check-then-start pattern as Start1, for a single .img that the worker extracts into the
    ''' system folder.
    ''' </summary>
    Private Sub Start2_Click(sender As Object, e As EventArgs) Handles Start2.Click
        If Not File.Exists(Application.StartupPath & "\tool\Imgextractor.exe") Then
            MessageBox.Show("Not file ""tool\Imgextractor.exe""", "Erro")
        Else
            If Not File.Exists(txtimage.Text) Then
                txtimage.Text = "Not file"
                Exit Sub

            End If
            Start1.Enabled = False
            Start2.Enabled = False
            Start3.Enabled = False
            PictureBox2.Visible = True
            KillApp("Imgextractor")
            BackgroundWorker2.RunWorkerAsync()
            Exit Sub


        End If



    End Sub
    ''' <summary>
    ''' Runs on a worker thread. Text box values are read through Invoke with a Function, which runs
    ''' on the UI thread and returns the built string; the three paths are quoted so spaces survive,
    ''' in the order list, dat, contexts.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim proc As New Process
        proc.StartInfo.FileName = Application.StartupPath & "\tool\sdat2img.exe"
        proc.StartInfo.Arguments = Invoke(Function() """" & txtlist.Text & """" & " " & """" & txtnewdat.Text & """" & " " & """" & txtcontexts.Text & """")
        ' CreateNoWindow takes effect only with UseShellExecute set to False, so both are set to
        ' hide the tool window when cmd is off.
        If Not cmd.Value Then
            proc.StartInfo.CreateNoWindow = True
            proc.StartInfo.UseShellExecute = False
        End If

        Invoke(Sub() PictureBox1.Image = My.Resources.loader)
        proc.Start()
        ' WaitForExit makes each tool finish before the next step looks for its output.
        proc.WaitForExit()
        proc.Close()

        Dim proc2 As New Process
        ' RenameFile throws when the target exists, so an earlier system.img is deleted before
        ' system.img.ext4 takes that name.
        If System.IO.File.Exists(Application.StartupPath & "\system.img") Then
            System.IO.File.Delete(Application.StartupPath & "\system.img")
        End If
        If File.Exists("system.img.ext4") Then
            My.Computer.FileSystem.RenameFile("system.img.ext4", "system.img")
        End If
        proc2.StartInfo.FileName = Application.StartupPath & "\tool\Imgextractor.exe"
        ' Imgextractor gets the quoted image path, the output folder name system and the -i
        ' switch.
        proc2.StartInfo.Arguments = """" & Application.StartupPath & "\system.img" & """" & " system -i"
        If Not cmd.Value Then
            proc2.StartInfo.CreateNoWindow = True
            proc2.StartInfo.UseShellExecute = False
        End If
        proc2.Start()
        proc2.WaitForExit()
        proc2.Close()
        ' Buttons come back only when this point is reached; if any step above throws, the worker
        ' ends early and they stay disabled.
        Invoke(Sub()
                   Start1.Enabled = True
                   Start2.Enabled = True
                   Start3.Enabled = True
                   PictureBox1.Image = My.Resources.done
               End Sub)
        ' A relative path, so this is the system folder under the current directory; the file is
        ' removed after extraction.
        Dim filePath As String = "system\.journal"
        If File.Exists(filePath) Then
            File.Delete(filePath)

        End If

    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        openFileDialog.Filter = "IMG Fie|*.img"
        openFileDialog.Multiselect = False
        openFileDialog.RestoreDirectory = True
        If (openFileDialog.ShowDialog() = DialogResult.OK) Then
            txtimage.Text = openFileDialog.FileName

        End If
    End Sub

    ''' <summary>
    ''' Same as the second half of BackgroundWorker1, but on the image chosen in txtimage rather
    ''' than a freshly built system.img.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Dim proc2 As New Process
        proc2.StartInfo.FileName = Application.StartupPath & "\tool\Imgextractor.exe"
        proc2.StartInfo.Arguments = Invoke(Function() """" & txtimage.Text & """" & " " & "system" & " " & "-i")
        Invoke(Sub() PictureBox2.Image = My.Resources.loader)
        If Not cmd.Value Then
            proc2.StartInfo.CreateNoWindow = True
            proc2.StartInfo.UseShellExecute = False

        End If
        proc2.Start()
        proc2.WaitForExit()
        proc2.Close()
        Invoke(Sub()
                   Start1.Enabled = True
                   Start2.Enabled = True
                   Start3.Enabled = True
                   PictureBox2.Image = My.Resources.done
               End Sub)
        Dim filePath As String = "system\.journal"
        If File.Exists(filePath) Then
            File.Delete(filePath)

        End If
    End Sub

    ''' <summary>
    ''' Starts browsing at StartupPath\system, matching the folder name system that the extractors
    ''' are given.
    ''' </summary>
    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        Dim folderBrowserDialog1 As New FolderBrowserDialog
        folderBrowserDialog1.ShowNewFolderButton = False
        folderBrowserDialog1.SelectedPath = Application.StartupPath & "\system"
        If folderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            txtsys.Text = folderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' When make_ext4fs.exe is missing, only the message appears; the Else branch, which starts the
    ''' work, cannot run then.
    ''' </summary>
    Private Sub Start3_Click(sender As Object, e As EventArgs) Handles Start3.Click
        If Not File.Exists(Application.StartupPath & "\tool\make_ext4fs.exe") Then
            MessageBox.Show("Not File ""tool\make_ext4fs.exe""", "Erro")
            If RadioButton2.Checked = True Then
                Exit Sub
            End If
        Else
            ' This branch runs only when make_ext4fs.exe exists. The system.new.dat build needs
            ' file_contexts beside the program, then the folder is checked before the worker starts.
            If RadioButton2.Checked = True AndAlso Not File.Exists(Application.StartupPath & "\file_contexts") Then
                txtsys.Text = "Copy file 'file_contexts' into same fodel"
                Exit Sub
            End If
            ' On failure the folder box is overwritten with a message, as Start1 does for files.
            If Not Directory.Exists(txtsys.Text) Then
                txtsys.Text = "Not Folder"
            Else
                Start1.Enabled = False
                Start2.Enabled = False
                Start3.Enabled = False
                PictureBox3.Visible = True

                ' rimg2sdat is killed as well because the dat build runs it after make_ext4fs.
                KillApp("make_ext4fs")
                KillApp("rimg2sdat")
                BackgroundWorker3.RunWorkerAsync()
                Exit Sub

            End If
        End If
    End Sub
    ''' <summary>
    ''' RadioButton2 builds system.img and then system.new.dat; RadioButton1 builds a sparse
    ''' system.img only. Each branch re-enables the buttons itself, so if neither is checked nothing
    ''' runs and the Start buttons stay disabled.
    ''' </summary>
    Private Sub BackgroundWorker3_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        If RadioButton2.Checked = True Then
            Dim proc3 As New Process
            proc3.StartInfo.FileName = Application.StartupPath & "\tool\make_ext4fs.exe"
            ' The size comes from lblResult with an M suffix: with the slider at 2048 the
            ' arguments contain -l 2048M. file_contexts is given by bare name, so it is looked up
            ' relative to the tool's working directory.
            proc3.StartInfo.Arguments = Invoke(Function() " -T 0 -S file_contexts -l " & lblResult.Text & "M" & " " & "-a system system.img" & " " & """" & txtsys.Text & """")
            If Not cmd.Value Then
                proc3.StartInfo.CreateNoWindow = True
                proc3.StartInfo.UseShellExecute = False

            End If
            Invoke(Sub() PictureBox3.Image = My.Resources.loader)
            proc3.Start()
            proc3.WaitForExit()
            proc3.Close()

            Dim proc4 As New Process
            proc4.StartInfo.FileName = Application.StartupPath & "\tool\rimg2sdat.exe"
            proc4.StartInfo.Arguments = " system.img system.new.dat system.transfer.list"
            If Not cmd.Value Then
                proc4.StartInfo.CreateNoWindow = True
                proc4.StartInfo.UseShellExecute = False
            End If
            ' rimg2sdat is optional: without it this step is skipped, but fciv still runs on
            ' system.new.dat.
            If File.Exists(proc4.StartInfo.FileName) Then
                proc4.Start()
                proc4.WaitForExit()
                proc4.Close()
            End If

            Dim proc5 As New Process
            ' fciv.exe is started without an existence check, so if it is absent Start throws and
            ' the buttons stay disabled.
            proc5.StartInfo.FileName = Application.StartupPath & "\tool\fciv.exe"
            proc5.StartInfo.Arguments = " -sha1 system.new.dat"
            If Not cmd.Value Then
                proc5.StartInfo.CreateNoWindow = True
                proc5.StartInfo.UseShellExecute = False

            End If
            proc5.Start()
            proc5.WaitForExit()
            proc5.Close()
            Invoke(Sub()
                       Start1.Enabled = True
                       Start2.Enabled = True
                       Start3.Enabled = True
                       PictureBox3.Image = My.Resources.done
                   End Sub)
        End If
        If RadioButton1.Checked = True Then

            Dim proc5 As New Process
            proc5.StartInfo.FileName = Application.StartupPath & "\tool\make_ext4fs.exe"
            ' -s asks make_ext4fs for a sparse image; no file_contexts is passed on this path.
            proc5.StartInfo.Arguments = Invoke(Function() " -s" & " " & "-l " & lblResult.Text & "M" & " " & "-a system system.img" & " " & """" & txtsys.Text & """")
            If Not cmd.Value Then
                proc5.StartInfo.CreateNoWindow = True
                proc5.StartInfo.UseShellExecute = False
            End If
            Invoke(Sub() PictureBox3.Image = My.Resources.loader)
            proc5.Start()
            proc5.WaitForExit()
            proc5.Close()
            Invoke(Sub()
                       Start1.Enabled = True
                       Start2.Enabled = True
                       Start3.Enabled = True
                       PictureBox3.Image = My.Resources.done
                   End Sub)
        End If

    End Sub

    Private Sub bntsettings_Click(sender As Object, e As EventArgs)
    End Sub


    ''' <summary>
    ''' Relative paths here resolve against the current directory, not the startup path. PictureBox6
    ''' is shown before the boot-old.img check, so when that file is absent the picture stays
    ''' visible and no work starts.
    ''' </summary>
    Private Sub Start5_Click(sender As Object, e As EventArgs) Handles Start5.Click
        If Not File.Exists("tool\bootimg.exe") Then
            MessageBox.Show("Not found ""tool\bootimg.exe""", "Erro")

        Else
            KillApp("bootimg")
            PictureBox6.Visible = True
            If Not File.Exists("boot-old.img") Then

                Exit Sub

            End If

            BackgroundWorker5.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' bootimg receives only the mode switch, so the files it reads and writes follow from its
    ''' working directory.
    ''' </summary>
    Private Sub BackgroundWorker5_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker5.DoWork
        Dim proc As New Process
        proc.StartInfo.FileName = Application.StartupPath & "\tool\bootimg.exe"
        proc.StartInfo.Arguments = " --repack-bootimg"
        If Not cmd.Value Then
            proc.StartInfo.CreateNoWindow = True
            proc.StartInfo.UseShellExecute = False

        End If
        Invoke(Sub() PictureBox6.Image = My.Resources.loader)
        proc.Start()
        proc.WaitForExit()
        proc.Close()
        ' boot-old.img is deleted and boot-new.img renamed only when the repack wrote boot-new.img.
        ' RenameFile throws if boot.img already exists.
        Dim filePath As String = "boot-old.img"
        If File.Exists(filePath) AndAlso File.Exists("boot-new.img") Then
            File.Delete(filePath)
            Thread.Sleep(3000)
            My.Computer.FileSystem.RenameFile("boot-new.img", "boot.img")
        End If

        ' After repack the unpack buttons return and Start5 is off until the next unpack enables
        ' it.
        Invoke(Sub()
                   PictureBox6.Image = My.Resources.done
                   PictureBox5.Visible = False
                   PictureBox8.Visible = False
                   Start4.Enabled = True
                   Start6.Enabled = True
                   Start5.Enabled = False
               End Sub)
    End Sub

    ''' <summary>
    ''' boot-old.img serves as the mark of an unpacked image: while it exists the unpack button is
    ''' off, and Start5 and Start7 require it.
    ''' </summary>
    Private Sub tabboot_Click(sender As Object, e As EventArgs) Handles tabboot.Click
        If File.Exists("boot-old.img") Then
            Start4.Enabled = False
        Else
            Start4.Enabled = True
        End If

        ' Prefills txtboot only when boot.img sits in the startup folder; txtbootfd always shows
        ' that folder.
        If File.Exists(Application.StartupPath & "\boot.img") Then
            txtboot.Text = Application.StartupPath & "\boot.img"

        End If

        txtbootfd.Text = Application.StartupPath

    End Sub

    ''' <summary>
    ''' Uses the same boot-old.img mark as tabboot, since recovery is unpacked under the name
    ''' boot.img.
    ''' </summary>
    Private Sub tabrecovery_Click(sender As Object, e As EventArgs) Handles tabrecovery.Click
        If File.Exists("boot-old.img") Then
            Start6.Enabled = False
        Else
            Start6.Enabled = True
        End If
        If File.Exists(Application.StartupPath & "\recovery.img") Then
            txtrec.Text = Application.StartupPath & "\recovery.img"

        End If

        txtrecfd.Text = Application.StartupPath
    End Sub


    Private Sub Start6_Click(sender As Object, e As EventArgs) Handles Start6.Click
        ' bootimg is run without a file name, so recovery is unpacked by renaming it to boot.img.
        ' An existing boot.img is deleted just before that rename, because RenameFile will not
        ' overwrite it.
        If File.Exists("recovery.img") Then
            If Not File.Exists("tool\bootimg.exe") Then
                MessageBox.Show("Not found ""tool\bootimg.exe""", "Erro")

            Else
                If File.Exists("recovery.img") Then
                    If File.Exists("boot.img") Then
                        My.Computer.FileSystem.DeleteFile("boot.img")
                    End If
                    My.Computer.FileSystem.RenameFile("recovery.img", "boot.img")
                    PictureBox8.Visible = True
                    BackgroundWorker4.RunWorkerAsync()
                End If


            End If

        Else
            ' No recovery.img was found in the current directory, so the path chosen in txtrec is
            ' copied into the startup folder first.
            Dim target As String
            Dim source As String
            source = txtrec.Text
            target = Application.StartupPath & "\recovery.img"
            If source = "" Then
                MsgBox("browser recovery.img or copy recovery.img into fodel")
                Exit Sub

            End If
            ' This branch runs only when recovery.img is absent, so the copy does not meet an
            ' existing target. File.Copy throws if source does not name an existing file.
            File.Copy(source, target)
            ' The copy is kept even when bootimg.exe then turns out to be missing.
            If Not File.Exists("tool\bootimg.exe") Then
                MessageBox.Show("Not found ""tool\bootimg.exe""", "Erro")

            Else
                ' This check uses the relative name while the copy went to the startup path; the
                ' two are the same file when the current directory is the startup folder.
                If File.Exists("recovery.img") Then

                    If File.Exists("boot.img") Then
                        My.Computer.FileSystem.DeleteFile("boot.img")
                    End If
                    My.Computer.FileSystem.RenameFile("recovery.img", "boot.img")
                    PictureBox8.Visible = True
                    BackgroundWorker4.RunWorkerAsync()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' The filter matches only files named exactly recovery.img.
    ''' </summary>
    Private Sub ButtonX12_Click(sender As Object, e As EventArgs) Handles ButtonX12.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        openFileDialog.Filter = "recovery|recovery.img"
        openFileDialog.Multiselect = False
        openFileDialog.RestoreDirectory = True
        If (openFileDialog.ShowDialog() = DialogResult.OK) Then
            txtrec.Text = openFileDialog.FileName
        End If
    End Sub

    ''' <summary>
    ''' Likewise, only a file named exactly boot.img is offered.
    ''' </summary>
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        openFileDialog.Filter = "boot|boot.img"
        openFileDialog.Multiselect = False
        openFileDialog.RestoreDirectory = True
        If (openFileDialog.ShowDialog() = DialogResult.OK) Then
            txtboot.Text = openFileDialog.FileName
        End If

    End Sub


    ''' <summary>
    ''' Mirrors Start6 without a rename: an existing boot.img is unpacked directly, otherwise the
    ''' path in txtboot is copied to StartupPath\boot.img. File.Copy throws if the source is missing
    ''' or the target already exists.
    ''' </summary>
    Private Sub Start4_Click(sender As Object, e As EventArgs) Handles Start4.Click


        If File.Exists("boot.img") Then
            If Not File.Exists("tool\bootimg.exe") Then
                MessageBox.Show("Not found ""tool\bootimg.exe""", "Erro")

            Else
                If Not File.Exists("boot.img") Then

                    Exit Sub

                End If
                KillApp("bootimg")
                PictureBox5.Visible = True
                BackgroundWorker4.RunWorkerAsync()
            End If

        Else
            Dim target As String
            Dim source As String
            source = txtboot.Text
            target = Application.StartupPath & "\boot.img"
            If source = "" Then
                MsgBox("browser boot.img or copy boot.img into fodel")
                Exit Sub

            End If
            File.Copy(source, target)
            If Not File.Exists("tool\bootimg.exe") Then
                MessageBox.Show("Not found ""tool\bootimg.exe""", "Erro")

            Else
                If Not File.Exists("boot.img") Then

                    Exit Sub

                End If
                KillApp("bootimg")
                PictureBox5.Visible = True
                BackgroundWorker4.RunWorkerAsync()

            End If
        End If


    End Sub

    ''' <summary>
    ''' Shared by boot and recovery unpack, so both pictures are updated whichever button started
    ''' it.
    ''' </summary>
    Private Sub BackgroundWorker4_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker4.DoWork
        Dim proc As New Process
        proc.StartInfo.FileName = Application.StartupPath & "\tool\bootimg.exe"
        proc.StartInfo.Arguments = " --unpack-bootimg"
        Invoke(Sub()
                   PictureBox5.Image = My.Resources.loader
                   PictureBox8.Image = My.Resources.loader
               End Sub)
        If Not cmd.Value Then
            proc.StartInfo.CreateNoWindow = True
            proc.StartInfo.UseShellExecute = False

        End If
        proc.Start()
        proc.WaitForExit()
        proc.Close()
        ' Both repack buttons are enabled after either unpack; Start5 names the result boot.img
        ' and Start7 names it recovery.img, so the repack button chosen sets the output name.
        Invoke(Sub()
                   PictureBox5.Image = My.Resources.done
                   PictureBox8.Image = My.Resources.done
                   PictureBox6.Visible = False
                   PictureBox7.Visible = False
                   Start4.Enabled = False
                   Start6.Enabled = False
                   Start5.Enabled = True
                   Start7.Enabled = True
               End Sub)
    End Sub

    ''' <summary>
    ''' Same as Start5 but for recovery, through BackgroundWorker6.
    ''' </summary>
    Private Sub Start7_Click(sender As Object, e As EventArgs) Handles Start7.Click
        If Not File.Exists("tool\bootimg.exe") Then
            MessageBox.Show("Not found ""tool\bootimg.exe""", "Erro")

        Else
            KillApp("bootimg")
            PictureBox7.Visible = True
            If Not File.Exists("boot-old.img") Then

                Exit Sub

            End If

            BackgroundWorker6.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Same as BackgroundWorker5 except the repacked image is renamed to recovery.img. Start6
    ''' renamed recovery.img to boot.img before unpacking, so this rename normally finds no
    ''' recovery.img in its way.
    ''' </summary>
    Private Sub BackgroundWorker6_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker6.DoWork
        Dim proc As New Process
        proc.StartInfo.FileName = Application.StartupPath & "\tool\bootimg.exe"
        proc.StartInfo.Arguments = " --repack-bootimg"
        If Not cmd.Value Then
            proc.StartInfo.CreateNoWindow = True
            proc.StartInfo.UseShellExecute = False

        End If
        Invoke(Sub() PictureBox7.Image = My.Resources.loader)
        proc.Start()
        proc.WaitForExit()
        proc.Close()
        Dim filePath As String = "boot-old.img"
        If File.Exists(filePath) AndAlso File.Exists("boot-new.img") Then
            File.Delete(filePath)
            Thread.Sleep(3000)

            My.Computer.FileSystem.RenameFile("boot-new.img", "recovery.img")

        End If
        ' Only Start7 is disabled here; Start5 stays as BackgroundWorker4 left it.
        Invoke(Sub()
                   PictureBox7.Image = My.Resources.done
                   PictureBox8.Visible = False
                   Start6.Enabled = True
                   Start7.Enabled = False
               End Sub)

    End Sub

    ''' <summary>
    ''' Fills txtcontexts, which becomes the third argument to sdat2img.
    ''' </summary>
    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        openFileDialog.Filter = "file_contexts|file_contexts"
        openFileDialog.Multiselect = False
        openFileDialog.RestoreDirectory = True
        If (openFileDialog.ShowDialog() = DialogResult.OK) Then
            txtcontexts.Text = openFileDialog.FileName
        End If
    End Sub


    ''' <summary>
    ''' Pressing the mouse sets the value at once, so a click without a drag still moves it.
    ''' </summary>
    Private Sub Slider1_MouseDown(sender As Object, e As MouseEventArgs) Handles Slider1.MouseDown
        MouseIsDown = True
        SetValue(XtoValue(e.X))
    End Sub

    Private Sub Slider1_MouseMove(sender As Object, e As MouseEventArgs) Handles Slider1.MouseMove
        If Not MouseIsDown Then Return
        SetValue(XtoValue(e.X))
    End Sub

    ''' <summary>
    ''' On release the value is written to lblResult again, rounded to a whole number.
    ''' </summary>
    Private Sub Slider1_MouseUp(sender As Object, e As MouseEventArgs) Handles Slider1.MouseUp
        MouseIsDown = False
        tipValue.Hide(Me)
        lblResult.Text = SliderValue.ToString("0")
    End Sub


    ''' <summary>
    ''' Maps a pixel column linearly onto 500–2560: with ClientSize.Width 301, x = 150 gives 500 +
    ''' 2060 × 150 / 300 = 1530. Dragging outside the control gives values past either end, which
    ''' SetValue clamps.
    ''' </summary>
    Private Function XtoValue(ByVal x As Integer) As Single
        Return MinimumValue + (MaximumValue - MinimumValue) * x / (Slider1.ClientSize.Width - 1)
    End Function

    ''' <summary>
    ''' Inverse of XtoValue plus a fixed 190-pixel offset, used only to place the tip: width 301 and
    ''' value 1530 give 150 + 190 = 340.
    ''' </summary>
    Private Function ValueToX(ByVal value As Single) As Single
        Return ((Slider1.ClientSize.Width - 1) * _
            (value - MinimumValue) / _
            (MaximumValue - MinimumValue)) + 190

    End Function

    ''' <summary>
    ''' Called on every mouse event while dragging; the equality check skips the repaint, the tip
    ''' and the text update while the pointer stays on the same value.
    ''' </summary>
    Private Sub SetValue(ByVal value As Single)
        ' Constrain the value.
        If value < MinimumValue Then value = MinimumValue
        If value > MaximumValue Then value = MaximumValue
        ' See if that's a change.
        If SliderValue = value Then Return
        ' Save the new value.
        SliderValue = value
        ' Redraw.
        Slider1.Refresh()
        ' Display a tip.
        Dim tip_x As Integer = Slider1.Left + _
            CInt(ValueToX(SliderValue))
        ' The tip's vertical position is fixed in form coordinates, so only its horizontal
        ' position follows the thumb; it shows for 3000 ms.
        Dim tip_y As Integer = 440
        tipValue.Show(SliderValue.ToString("0"), Me, _
            tip_x, tip_y, 3000)
        ' Setting lblResult raises its TextChanged, which pushes the same number into
        ' Slider1.Value.
        lblResult.Text = SliderValue.ToString("0")

    End Sub

    ''' <summary>
    ''' Lets digits and control keys such as Backspace through and replaces any other typed
    ''' character with a null character.
    ''' </summary>
    Private Sub lblResult_KeyPress(sender As Object, e As KeyPressEventArgs) Handles lblResult.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.KeyChar = Chr(0)
    End Sub

    ''' <summary>
    ''' Text that does not parse, such as an empty box, is ignored. A typed number is not clamped to
    ''' 500–2560 here and does not change SliderValue.
    ''' </summary>
    Private Sub lblResult_TextChanged(sender As Object, e As EventArgs) Handles lblResult.TextChanged
        Dim parsedValue As Integer
        If Integer.TryParse(lblResult.Text, parsedValue) Then
            Slider1.Value = parsedValue
        End If
    End Sub
End Class
