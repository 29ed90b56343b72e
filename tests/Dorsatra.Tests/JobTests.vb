''' <summary>
''' One short test a job, through the program's own forms as My.Forms and My.Settings join them.
''' All tests share one class so that they run one after another on the forms' settings and folders.
''' </summary>
Public Class JobTests
    ''' <summary>
    ''' The two preset sources, offered at drop-down indexes 0 and 1; the save test expects each to
    ''' map to its own zip name and Desktop folder, not to names taken from the end of the source.
    ''' </summary>
    Private Const Preset0 = "https://codeload.github.com/sample-author/Caltevex-mibelia-Files/zip/master"
    Private Const Preset1 = "https://codeload.github.com/sample-author/Caltevex-Files/zip/master"
    ''' <summary>
    ''' A new folder for each run under the temp path; the shared constructor points the Desktop,
    ''' the data folder and the working folder into it.
    ''' </summary>
    Private Shared ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "dorsatra-tests-" & Guid.NewGuid().ToString("N"))

    ''' <summary>Keeps the forms off the user's Desktop, settings and working folder.</summary>
    Shared Sub New()
        Directory.CreateDirectory(Path.Combine(Root, "Desktop"))
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Path.Combine(Root, "Desktop"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Root, "data"))
        ' Relative paths such as C:\R06 resolve under Root from here on, which WorkFolderExists
        ' relies on through GetFullPath.
        Environment.CurrentDirectory = Root
    End Sub

    ''' <summary>
    ''' Calls Control's protected On&lt;eventName&gt; by reflection, so the form's own handlers run
    ''' with no real input; Invoke dispatches to any override. Only methods declared on Control are
    ''' found; for any other name GetMethod gives Nothing and Invoke throws NullReferenceException.
    ''' </summary>
    Private Shared Sub Raise(target As Control, eventName As String, args As EventArgs)
        GetType(Control).GetMethod("On" & eventName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    ''' <summary>Runs the form timers until the condition holds, for at most ten seconds.</summary>
    Private Shared Sub Pump(condition As Func(Of Boolean))
        ' DoEvents handles queued messages, timer ticks and posted continuations included; the 5
        ' ms sleep keeps the loop from spinning, so at most about 2000 passes fit in the ten
        ' seconds.
        Dim watch = Stopwatch.StartNew()
        While Not condition() AndAlso watch.ElapsedMilliseconds < 10000
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        ' Checked again after the loop, so a timeout fails the test instead of letting it go on in
        ' the wrong state.
        Assert.True(condition())
    End Sub

    ''' <summary>
    ''' Whether the program's C:\R06 exists. Under Mono, Directory.Exists drops the drive letter of a
    ''' relative path that starts with one, so the tests look the folder up by its full path.
    ''' </summary>
    Private Shared Function WorkFolderExists() As Boolean
        Return Directory.Exists(Path.GetFullPath("C:\R06"))
    End Function

    <Fact>
    Public Sub StartMakesWorkFolderCountsUpAndOpensMain()
        ' A My.Forms default instance, made on first use; the Finally block assigns Nothing, which
        ' disposes it so a later test gets a new form.
        Dim splash = MyProject.Forms.Load
        ' Makes the splash timer tick as often as Pump lets it, so the run to Main fits within
        ' Pump's limit.
        splash.PTimer.Interval = 1
        Try
            splash.Show()
            ' Checked right after Show, before any timer tick, so the folder must already exist by
            ' the time the form is shown.
            Assert.True(WorkFolderExists())
            Assert.Equal("Ver. " & Settings.VersionNumber, splash.VerLabel.Text)
            Pump(Function() MyProject.Forms.Main.Visible)
            Assert.Equal(100, splash.PBar.Value)
            Assert.False(splash.Visible)
        Finally
            MyProject.Forms.Load = Nothing
            MyProject.Forms.Main = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub DownloadUnpacksOntoDesktopAndReplacesEarlierCopy()
        ' Zipped with includeBaseDirectory True, so the archive holds the single top-level folder
        ' Other-Files-master, matching DesktopCheck below.
        Dim content = Path.Combine(Root, "zip-content", "Other-Files-master")
        Directory.CreateDirectory(content)
        File.WriteAllText(Path.Combine(content, "readme.txt"), "files")
        Dim zip = Path.Combine(Root, "Other-Files.zip")
        IO.Compression.ZipFile.CreateFromDirectory(content, zip, IO.Compression.CompressionLevel.Optimal, True)
        ' A file URI, so the download needs no network.
        Settings.DLSource = New Uri(zip).AbsoluteUri
        Settings.DLFile = "C:\R06\Other-Files.zip"
        Settings.DesktopCheck = "\Other-Files-master"
        Dim unpacked = Path.Combine(FileIO.SpecialDirectories.Desktop, "Other-Files-master")
        ' The program's message loop runs the click's steps after each wait, as Application.Run does.
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Using window As New Global.Dorsatra.Main()
            Raise(window.DLButton, "Click", EventArgs.Empty)
            ' The click returns to the message loop while the download runs, with the button disabled.
            Assert.Equal("Downloading...", window.ProgressBox.Text)
            Assert.False(window.DLButton.Enabled)
            Pump(Function() window.DLButton.Enabled)
            Assert.True(File.Exists(Path.Combine(unpacked, "readme.txt")))
            ' After unpacking, the whole work folder is expected to be gone, not just the zip.
            Assert.False(WorkFolderExists())
            Assert.Equal("Complete!", window.ProgressBox.Text)
            Assert.Equal(100, window.PBar.Value)

            ' A file that exists only in the earlier copy must vanish after the second download,
            ' so the unpack replaces the folder instead of merging into it.
            File.WriteAllText(Path.Combine(unpacked, "stale.txt"), "earlier copy")
            Raise(window.DLButton, "Click", EventArgs.Empty)
            Pump(Function() window.DLButton.Enabled)
            Assert.False(File.Exists(Path.Combine(unpacked, "stale.txt")))
            Assert.True(File.Exists(Path.Combine(unpacked, "readme.txt")))
            Assert.Equal("Complete!", window.ProgressBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SourceWindowShowsStoredSourceAndSavesEachPick()
        ' Pairs of stored source and expected index; any source other than the two presets, the
        ' empty string included, gives index 2, which shows SourceBox holding that source.
        For Each stored In {(Preset0, 0), (Preset1, 1), ("http://example.invalid/other.zip", 2), ("", 2)}
            Settings.DLSource = stored.Item1
            Using window As New Global.Dorsatra.Source()
                ' Shown so that the form's load handling reads the stored source.
                window.Show()
                Assert.Equal(stored.Item2, window.SourceDD.selectedIndex)
                Assert.Equal(stored.Item2 = 2, window.SourceBox.Visible)
                If stored.Item2 = 2 Then Assert.Equal(stored.Item1, window.SourceBox.Text)
            End Using
        Next

        Using window As New Global.Dorsatra.Source()
            window.Show()
            window.SourceDD.selectedIndex = 0
            ' Pumped, not asserted at once, since the visibility may change only after queued
            ' messages or timer ticks run.
            Pump(Function() Not window.SourceBox.Visible AndAlso Not window.OLabel.Visible)
            window.SourceDD.selectedIndex = 2
            Pump(Function() window.SourceBox.Visible AndAlso window.OLabel.Visible)

            window.SourceBox.Text = "file:///other/Other-Files.zip"
            ' Index, then the expected DLSource, DLFile and DesktopCheck; for the custom pick,
            ' "Other-Files.zip" at the end of the URL gives C:\R06\Other-Files.zip and
            ' \Other-Files-master.
            For Each pick In {(0, Preset0, "C:\R06\Caltevex-mibelia-Files.zip", "\Caltevex-mibelia-Files-master"),
                              (1, Preset1, "C:\R06\Caltevex-Files.zip", "\Caltevex-Files-master"),
                              (2, "file:///other/Other-Files.zip", "C:\R06\Other-Files.zip", "\Other-Files-master")}
                window.SourceDD.selectedIndex = pick.Item1
                Raise(window.SaveButton, "Click", EventArgs.Empty)
                Assert.True(window.FadeOutTimer.Enabled)
                ' Stopped so the fade cannot run on during the later picks.
                window.FadeOutTimer.Stop()
                ' Re-read from storage, so the assertion checks what Save persisted and not only
                ' the values in memory.
                Settings.Reload()
                Assert.Equal({pick.Item2, pick.Item3, pick.Item4}, {Settings.DLSource, Settings.DLFile, Settings.DesktopCheck})
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MainButtonsStartExitFadeAndOpenSource()
        Using window As New Global.Dorsatra.Main()
            Try
                window.Show()
                ' Waits for the fade-in to finish, so that a drop below 1 can only come from the
                ' exit fade.
                Pump(Function() window.Opacity = 1)
                Raise(window.ExitButton, "Click", EventArgs.Empty)
                Pump(Function() window.Opacity < 1)
                ' Stopped before the fade ends in Application.Exit.
                window.FadeOutTimer.Stop()

                Raise(window.SourceButton, "Click", EventArgs.Empty)
                Pump(Function() MyProject.Forms.Source.Visible)
                ' Opening Source hides Main instead of closing it.
                Assert.False(window.Visible)
            Finally
                MyProject.Forms.Source = Nothing
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub HeaderPanelDragsEachWindowWithTheLeftButtonOnly()
        For Each window As Form In {New Global.Dorsatra.Load(), New Global.Dorsatra.Main(), New Global.Dorsatra.Source()}
            Using window
                ' Controls(key) searches only the form's direct children, so GPanel must sit
                ' directly on each of the three forms.
                Dim header = window.Controls("GPanel")
                window.Location = New Point(100, 100)
                Raise(header, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                Raise(header, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
                ' Down at (10,10) and a move to (30,25) give an offset of (20,15), which moves the
                ' window from (100,100) to (120,115).
                Assert.Equal(New Point(120, 115), window.Location)
                ' Ends the left-button drag, so the right-button press below starts from a
                ' released state.
                Raise(header, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 30, 25, 0))

                Raise(header, "MouseDown", New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0))
                Raise(header, "MouseMove", New MouseEventArgs(MouseButtons.Right, 0, 40, 40, 0))
                ' A right-button press and move leave the window where it was.
                Assert.Equal(New Point(120, 115), window.Location)
            End Using
        Next
    End Sub
End Class
