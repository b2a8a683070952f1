' One class, so that xunit runs these tests one after another: they share sys.mht.
Public Class Form1Tests

    ''' <summary>
    ''' Three of the tests read and delete this path, while the process-start test builds its own
    ''' from BaseDirectory, because it checks the file written by the separate program.
    ''' </summary>
    Private ReadOnly SysMht As String = Path.Combine(Application.StartupPath, "sys.mht")

    <Fact>
    Public Sub StartOpensTheMainWindowAndWritesSysMht()
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Dim written = Path.Combine(folder, "sys.mht")
        Dim title As String
        ' A form is built only to read its title, then disposed before the program starts.
        Using form As New Form1
            title = form.Text
        End Using
        ' The path is quoted so a folder with spaces stays one argument to mono.
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(folder, "Talvavia.exe") & """") With {.UseShellExecute = False}
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Using running = Process.Start(start)
            Try
                Dim deadline = DateTime.Now.AddSeconds(60)
                ' Contains searches the whole xwininfo text, so the title only has to appear
                ' somewhere in that listing.
                Do Until TopLevelWindows().Contains(title) AndAlso File.Exists(written)
                    Assert.False(running.HasExited, "the program ended before its window opened")
                    ' Polling every 250 ms for up to 60 seconds gives about 240 tries before this
                    ' fails.
                    Assert.True(DateTime.Now < deadline, "no window titled " & title)
                    Threading.Thread.Sleep(250)
                Loop
            Finally
                ' Killing, waiting and deleting here means later tests start with no leftover
                ' process or sys.mht.
                If Not running.HasExited Then running.Kill()
                running.WaitForExit()
                File.Delete(written)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ShowingWritesTheLessonToSysMht()
        Using form As New Form1
            form.Show()
            Assert.Equal(Talvavia.My.Resources._4, File.ReadAllBytes(SysMht))
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ResizingFitsTheBrowserAndCentresTheCaption()
        Using form As New Form1
            ' Normal state makes the assigned Size the one the form reports and lays out.
            form.WindowState = FormWindowState.Normal
            For Each size In {New Size(1000, 700), New Size(800, 600)}
                form.Size = size
                Assert.Equal(size, form.Size)
                ' With integer division, 1000×700 gives a 975×600 browser and a label at 250, and
                ' 800×600 gives 775×500 and 150.
                Assert.Equal(size.Width - 25, form.WebBrowser1.Width)
                Assert.Equal(size.Height - 100, form.WebBrowser1.Height)
                Assert.Equal(size.Width \ 2 - 250, form.Label1.Left)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClosingDeletesSysMht()
        Using form As New Form1
            form.Show()
            Assert.True(File.Exists(SysMht))
            form.Close()
            Assert.False(File.Exists(SysMht))
        End Using
        ' Closing when sys.mht is not there, as when Load could not write it, is no error.
        Dim errors As New List(Of Exception)
        Dim record As Threading.ThreadExceptionEventHandler = Sub(sender, e) errors.Add(e.Exception)
        ' An exception thrown while the form closes would reach this handler rather than the test,
        ' so it is recorded here.
        AddHandler Application.ThreadException, record
        Try
            Using form As New Form1
                form.Show()
                File.Delete(SysMht)
                form.Close()
            End Using
        Finally
            RemoveHandler Application.ThreadException, record
        End Try
        Assert.Empty(errors)
    End Sub

    ' The names of the X display's top-level windows, as xwininfo lists them.
    Private Shared Function TopLevelWindows() As String
        Dim list As New ProcessStartInfo("xwininfo", "-root -children") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        ' The C.UTF-8 locale and UTF-8 decoding keep a non-ASCII title comparable.
        list.EnvironmentVariables("LC_ALL") = "C.UTF-8"
        Using xwininfo = Process.Start(list)
            ' Reading all output before WaitForExit stops a full pipe from blocking xwininfo.
            Dim names = xwininfo.StandardOutput.ReadToEnd()
            xwininfo.WaitForExit()
            Return names
        End Using
    End Function
End Class
