''' <summary>
''' Tests the updater's main window with xUnit, building and showing a fresh form through Shown for
''' each case, then clicking buttons, sending mouse events through Mouse, or starting the built
''' program. Install tests first call InNewFolderWithServer, which switches the process into an
''' empty temporary folder and sets the UpdateServer setting. Both are process-wide, so these tests
''' share that state and set it again before showing the form.
''' </summary>
Public Class Form1Tests
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Sub Mouse(control As Control, handler As String, button As MouseButtons, x As Integer, y As Integer)
        ' OnMouseDown and OnMouseMove are protected on Control, so they are looked up by name as
        ' non-public instance methods and invoked with one click and zero wheel delta.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    <Fact>
    Public Sub StartOpensTheWindowWithItsTitlePictureQuestionAndButtons()
        ' The program still running after three seconds shows it stayed open rather than exiting,
        ' so it is then killed.
        Using program = Process.Start("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FOSCUpdater.exe") & """")
            Assert.False(program.WaitForExit(3000))
            program.Kill()
        End Using
        Using form = Shown()
            Assert.NotNull(form.Icon)
            Assert.NotNull(form.PictureBox1.Image)
            Assert.NotNull(form.PictureBox1.BackgroundImage)
            Assert.Equal("FlogOS Updater", form.Label1.Text)
            Assert.Equal("Ready to install FlogOS?", form.Label2.Text)
            Assert.True(form.Button1.Visible AndAlso form.Button2.Visible AndAlso form.BHome.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData("BHome")>
    <InlineData("Button2")>
    Public Sub XAndCancelCloseTheWindow(button As String)
        Dim form = Shown()
        ' Find searches nested controls too, and the form is not in a Using block because the
        ' click is expected to dispose it.
        CType(form.Controls.Find(button, True)(0), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub DraggingTheTitleBarMovesTheInnerWindowWithTheLeftButtonOnly()
        Using form = Shown()
            Dim title = form.PTitlePan, window = form.PWindow, start = window.Location
            ' Right-button moves must not shift the window, while a left press at (10,10) and a
            ' move to (40,30) shift it by (30,20).
            Mouse(title, "OnMouseDown", MouseButtons.Right, 10, 10)
            Mouse(title, "OnMouseMove", MouseButtons.Right, 40, 30)
            Assert.Equal(start, window.Location)
            Mouse(title, "OnMouseDown", MouseButtons.Left, 10, 10)
            Mouse(title, "OnMouseMove", MouseButtons.Left, 40, 30)
            Assert.Equal(start + New Size(30, 20), window.Location)
        End Using
    End Sub

    Private Shared Function InNewFolderWithServer(server As String) As String
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Directory.SetCurrentDirectory(folder)
        FOSC_Updater.My.MySettings.Default("UpdateServer") = server
        Return folder
    End Function

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub InstallReplacesTheInstallerStartsItAndCloses(oldCopy As Boolean)
        Dim folder = InNewFolderWithServer("http://127.0.0.1:8123/FlogStore/")
        If oldCopy Then File.WriteAllText("FlogOS Cookie 2019.exe", "old")
        Dim form = Shown()
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
        ' Polls at most 300 times at 100 ms, about 30 seconds, for the file the installer writes
        ' in its current folder.
        For wait = 1 To 300
            If File.Exists("installer-ran.txt") Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal("Installer ran in " & folder, File.ReadAllText("installer-ran.txt"))
    End Sub

    <Fact>
    Public Sub InstallWhoseDownloadFailsSaysWhyKeepsTheOldCopyAndStaysOpen()
        InNewFolderWithServer("http://127.0.0.1:8123/Missing/")
        File.WriteAllText("FlogOS Cookie 2019.exe", "old")
        Dim said As Form = Nothing
        ' said is checked right after the click, so it is set only if a tick fired during the
        ' click, and each tick closes the first open form other than the main one.
        Using form = Shown(), closer As New Timer With {.Interval = 300, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        said = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(other) other IsNot form)
                                        If said IsNot Nothing Then said.Close()
                                    End Sub
            form.Button1.PerformClick()
            Assert.NotNull(said)
            Assert.False(form.IsDisposed)
        End Using
        ' The failed download must leave the old file's content as it was.
        Assert.Equal("old", File.ReadAllText("FlogOS Cookie 2019.exe"))
    End Sub
End Class
