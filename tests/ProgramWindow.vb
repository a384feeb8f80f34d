Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Form1 as a user's start leaves it: the current folder is the program's folder, beside which
''' the build lays stubs/tool as tool\. The helpers find the form's controls by name, raise the
''' mouse events the window would, and wait for the form's workers.
''' </summary>
Friend Module ProgramWindow

    Friend ReadOnly Folder As String = Application.StartupPath

    Friend Function Open(ParamArray leftovers() As String) As Form1
        Directory.SetCurrentDirectory(Folder)
        ' Mono maps the backslash of a relative path only where the path also holds a slash, so the
        ' BOOT and RECOVERY tabs' check for "tool\bootimg.exe" looks for a file of that very name.
        If Not File.Exists("tool\bootimg.exe") Then Run("cp", "tool/bootimg.exe ""tool\bootimg.exe""")
        For Each name As String In leftovers
            If File.Exists(name) Then File.Delete(name)
            If Directory.Exists(name) Then Directory.Delete(name, True)
        Next
        ' As under a debugger: a control touched from a worker's thread throws.
        Control.CheckForIllegalCrossThreadCalls = True
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Friend Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Friend Sub SetText(form As Form, box As String, text As String)
        Find(Of TextBox)(form, box).Text = text
    End Sub

    Friend Sub Click(form As Form, button As String)
        Find(Of Button)(form, button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a button whose handler shows a message, and closes the message as a user would.</summary>
    Friend Sub ClickPastMessage(form As Form, button As String)
        Using timer As New System.Windows.Forms.Timer()
            AddHandler timer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(open) open IsNot form).ToList().ForEach(Sub(open) open.Close())
            timer.Start()
            Click(form, button)
        End Using
    End Sub

    ''' <summary>Clicks the entry of the left tab strip that shows the given panel.</summary>
    Friend Sub ClickTab(form As Form, index As Integer)
        Mouse(Find(Of Control)(form, "superTabControl1"), "OnMouseClick", 80, 30 + index * 48)
    End Sub

    ''' <summary>Types each character into a box as the window's keyboard messages would.</summary>
    Friend Sub Type(box As TextBox, text As String)
        Dim method As MethodInfo = GetType(TextBox).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each character As Char In text
            method.Invoke(box, New Object() {Message.Create(box.Handle, &H102, New IntPtr(AscW(character)), IntPtr.Zero)})
        Next
        Application.DoEvents()
    End Sub

    Friend Sub Mouse(control As Control, handler As String, x As Integer, y As Integer)
        Dim method As MethodInfo = GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic)
        method.Invoke(control, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    Friend Sub WaitFor(worker As BackgroundWorker)
        Dim deadline As DateTime = DateTime.Now.AddMinutes(3)
        While worker.IsBusy AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Thread.Sleep(50)
        End While
        Assert.False(worker.IsBusy, "the tools did not finish in time")
    End Sub

    ''' <summary>A new folder for a test's inputs, with a space in its path.</summary>
    Friend Function InputFolder() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "mtk inputs " & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(path)
        Return path
    End Function

    ''' <summary>Runs a command from Debian's packages and returns what it printed.</summary>
    Friend Function Run(file As String, arguments As String) As String
        Dim start As New ProcessStartInfo(file, arguments)
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Using process As Process = Process.Start(start)
            Dim output As String = process.StandardOutput.ReadToEnd()
            process.WaitForExit()
            Assert.True(process.ExitCode = 0, file & " " & arguments)
            Return output
        End Using
    End Function

End Module
