''' <summary>
''' The main window of a small installer: it has no standard title bar, so dragging GPanel moves it,
''' and it fades in on load and fades out before it exits or before it switches to the Source form.
''' The download button deletes any earlier output and recreates C:\R06. It then downloads the file
''' named in settings, extracts it to the Desktop and deletes C:\R06 again, while it updates
''' ProgressBox and PBar. MoveDir, CheckDir and the drag fields are the only state that the handlers
''' share.
''' </summary>
Public Class Main

    'DragForm
    Dim IsFormBeingDragged As Boolean = False
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer

    Dim MoveDir = My.Computer.FileSystem.SpecialDirectories.Desktop
    ''' <summary>
    ''' Plain string concatenation with no separator, so DesktopCheck must begin with a backslash to
    ''' name a folder inside the Desktop.
    ''' </summary>
    Dim CheckDir = My.Computer.FileSystem.SpecialDirectories.Desktop + My.Settings.DesktopCheck

    Private Sub GPanel_MouseDown(sender As Object, e As MouseEventArgs) Handles GPanel.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            ' e.X and e.Y are relative to GPanel, so this stores the grab point inside the panel.
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub GPanel_MouseUp(sender As Object, e As MouseEventArgs) Handles GPanel.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub GPanel_MouseMove(sender As Object, e As MouseEventArgs) Handles GPanel.MouseMove
        If IsFormBeingDragged Then
            ' The form moves by the offset from the grab point, which puts the cursor back at that
            ' point. Pressing at (10,5) and then moving to (14,5) shifts the form 4 pixels right,
            ' and the next move is measured from (10,5) again.
            Me.Location = New Point(Me.Location.X + (e.X - MouseDownX), Me.Location.Y + (e.Y - MouseDownY))
        End If
    End Sub

#Region "Fade In / Fade Out"
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Appends the version to the label's designer text.
        VerLabel.Text += My.Settings.VersionNumber
        FadeInTimer.Start()
    End Sub

    Private Sub FadeInTimer_Tick(sender As Object, e As EventArgs) Handles FadeInTimer.Tick
        Me.Opacity = Opacity + 0.1
        ' Form opacity is clamped to at most 1.0, so the repeated 0.1 steps end on this value.
        If Me.Opacity = 1.0 Then
            FadeInTimer.Stop()
        End If
    End Sub

    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        FadeOutTimer.Start()
    End Sub

    Private Sub FadeOutTimer_Tick(sender As Object, e As EventArgs) Handles FadeOutTimer.Tick
        Me.Opacity = Opacity - 0.1
        ' Only an exact 0.0 ends the fade and the application.
        If Me.Opacity = 0.0 Then
            FadeOutTimer.Stop()
            Application.Exit()
        End If
    End Sub
#End Region

    'Notice msg
    Private Sub DefLabel_Click(sender As Object, e As EventArgs) Handles DefLabel.Click
        MsgBox("Developed By: Quillmark", MsgBoxStyle.OkOnly, "Notice")
    End Sub

    ''' <summary>
    ''' Every step runs in order, and an exception from any of them skips all later steps. The
    ''' download and the extraction run off the UI thread, so the window repaints the status text and
    ''' the bar between steps; the button stays disabled until the steps end. PBar is never reset, so
    ''' a second click leaves it at 100.
    ''' </summary>
    Private Async Sub DLButton_Click(sender As Object, e As EventArgs) Handles DLButton.Click
        DLButton.Enabled = False
        Try
            ProgressBox.Text = "Starting..."
            'Progress Bar
            Do While PBar.Value < 25
                PBar.Value += 1
            Loop

            ' ExtractToDirectory fails on files that already exist, so earlier output under
            ' CheckDir is removed first.
            If My.Computer.FileSystem.DirectoryExists(CheckDir) Then
                My.Computer.FileSystem.DeleteDirectory(CheckDir, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If

            If My.Computer.FileSystem.DirectoryExists("C:\R06") Then
                My.Computer.FileSystem.DeleteDirectory("C:\R06", FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If

            My.Computer.FileSystem.CreateDirectory("C:\R06")

            ProgressBox.Text = "Downloading..."

            Await Task.Run(Sub() My.Computer.Network.DownloadFile(My.Settings.DLSource, My.Settings.DLFile))

            Do While PBar.Value < 50
                PBar.Value += 1
            Loop

            ProgressBox.Text = "Downloaded!"

            Do While PBar.Value < 60
                PBar.Value += 1
            Loop

            ProgressBox.Text = "Extracting Files..."

            Await Task.Run(Sub() IO.Compression.ZipFile.ExtractToDirectory(My.Settings.DLFile, MoveDir))

            Do While PBar.Value < 75
                PBar.Value += 1
            Loop

            ProgressBox.Text = "Extracted!"

            Do While PBar.Value < 85
                PBar.Value += 1
            Loop

            ProgressBox.Text = "Cleaning..."

            ' C:\R06 was created above, so removing it here undoes that step.
            My.Computer.FileSystem.DeleteDirectory("C:\R06", FileIO.DeleteDirectoryOption.DeleteAllContents)

            Do While PBar.Value < 100
                PBar.Value += 1
            Loop

            ProgressBox.Text = "Complete!"
        Finally
            DLButton.Enabled = True
        End Try
    End Sub

#Region "Source Fade Out"

    Private Sub SourceButton_Click(sender As Object, e As EventArgs) Handles SourceButton.Click
        SourceTimer.Start()
    End Sub

    Private Sub SourceTimer_Tick(sender As Object, e As EventArgs) Handles SourceTimer.Tick
        Me.Opacity = Opacity - 0.1
        If Me.Opacity = 0.0 Then
            SourceTimer.Stop()
            ' The form is hidden rather than closed, so Main stays alive while the Source form is
            ' shown.
            Me.Hide()
            Source.Show()
        End If
    End Sub
#End Region

End Class
