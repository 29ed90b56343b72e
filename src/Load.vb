' Splash window that empties the C:\R06 folder, fades itself in, fills a progress bar and then
' fades out and shows Main. FadeInTimer and PTimer start together on load, and FadeOutTimer starts
' only when the bar reaches 100. Dragging GPanel moves the window from the stored press point.
Imports System.IO

Public Class Load

    ''' <summary>
    ''' Set by a left press on GPanel and cleared on left release, so MouseMove repositions the form
    ''' only during a drag.
    ''' </summary>
    Private IsFormBeingDragged As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    Private Sub GPanel_MouseDown(sender As Object, e As MouseEventArgs) Handles GPanel.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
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
            ' Pressed at (10,5) and moved to (15,5), the form shifts 5 pixels right.
            Me.Location = New Point(Me.Location.X + (e.X - MouseDownX), Me.Location.Y + (e.Y - MouseDownY))
        End If
    End Sub


    Private Sub Load_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Deleting before creating leaves C:\R06 empty on every launch.
        If My.Computer.FileSystem.DirectoryExists("C:\R06") Then
            My.Computer.FileSystem.DeleteDirectory("C:\R06", FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If


        My.Computer.FileSystem.CreateDirectory("C:\R06")

        VerLabel.Text += My.Settings.VersionNumber
        FadeInTimer.Start()
        PTimer.Start()


    End Sub

    Private Sub FadeInTimer_Tick(sender As Object, e As EventArgs) Handles FadeInTimer.Tick
        Opacity += 0.1

        If Opacity = 1 Then
            FadeInTimer.Stop()
        End If
    End Sub

    Private Sub PTimer_Tick(sender As Object, e As EventArgs) Handles PTimer.Tick
        PBar.Value += 1

        ' The fade-out waits for a full bar, so PTimer's interval sets the loading time.
        If PBar.Value = 100 Then
            PTimer.Stop()
            FadeOutTimer.Start()
        End If
    End Sub

    Private Sub FadeOutTimer_Tick(sender As Object, e As EventArgs) Handles FadeOutTimer.Tick


        Opacity -= 0.1

        If Opacity = 0 Then
            FadeOutTimer.Stop()
            Me.Hide()
            Main.Show()
        End If

    End Sub
End Class
