Public Class Source
    ''' <summary>
    ''' Set only by a left-button press on the panel and cleared only by a left-button release, so
    ''' other buttons neither start nor end a drag.
    ''' </summary>
    Dim IsFormBeingDragged As Boolean = False
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer

    Private Sub GPanel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GPanel.MouseDown
        If e.Button <> MouseButtons.Left Then Exit Sub
        IsFormBeingDragged = True
        ' Stores the grab point relative to the panel, so MouseMove can shift the form by how far
        ' the cursor has moved from that point.
        MouseDownX = e.X
        MouseDownY = e.Y
    End Sub

    Private Sub GPanel_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GPanel.MouseUp
        If e.Button <> MouseButtons.Left Then Exit Sub
        IsFormBeingDragged = False
    End Sub

    Private Sub GPanel_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GPanel.MouseMove
        If IsFormBeingDragged Then
            ' The panel moves with the form, so e.X stays panel-relative; for example, grabbing at
            ' X=10 and moving to X=15 shifts the form 5 pixels and keeps the grab point under the
            ' cursor.
            Me.Location = New Point(Me.Location.X + (e.X - MouseDownX), Me.Location.Y + (e.Y - MouseDownY))
        End If
    End Sub

    Private Sub Source_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any saved source other than the two built-in ones counts as custom, so the third entry
        ' is selected and the text box is shown with the stored value.
        If My.Settings.DLSource = "https://codeload.github.com/sample-author/Caltevex-mibelia-Files/zip/master" Then
            Me.SourceDD.selectedIndex = 0
        ElseIf My.Settings.DLSource = "https://codeload.github.com/sample-author/Caltevex-Files/zip/master" Then
            Me.SourceDD.selectedIndex = 1
        Else
            Me.SourceDD.selectedIndex = 2
            Me.OLabel.Visible = True
            Me.Sep2.Visible = True
            Me.SourceBox.Visible = True
            Me.SourceBox.text = My.Settings.DLSource
        End If
        Me.FadeInTimer.Start()
        Me.CheckTimer.Start()
    End Sub

    Private Sub FadeInTimer_Tick(sender As Object, e As EventArgs) Handles FadeInTimer.Tick
        ' Each tick adds 0.1 and the timer stops once opacity reaches 1.
        Me.Opacity += 0.1
        If Me.Opacity = 1 Then
            FadeInTimer.Stop()
        End If
    End Sub

    Private Sub CheckTimer_Tick(sender As Object, e As EventArgs) Handles CheckTimer.Tick
        ' Polls the dropdown on every tick to keep the custom-source label, separator and text box
        ' visible only while the third entry is selected.
        If Me.SourceDD.selectedIndex = 2 Then
            Me.OLabel.Visible = True
            Me.Sep2.Visible = True
            Me.SourceBox.Visible = True
        Else
            Me.OLabel.Visible = False
            Me.Sep2.Visible = False
            Me.SourceBox.Visible = False
        End If
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' Download URL, local zip path and folder suffix are always written together, so they stay
        ' consistent with each other.
        If Me.SourceDD.selectedIndex = 0 Then
            My.Settings.DLSource = "https://codeload.github.com/sample-author/Caltevex-mibelia-Files/zip/master"
            My.Settings.DLFile = "C:\R06\Caltevex-mibelia-Files.zip"
            My.Settings.DesktopCheck = "\Caltevex-mibelia-Files-master"
        ElseIf Me.SourceDD.selectedIndex = 1 Then
            My.Settings.DLSource = "https://codeload.github.com/sample-author/Caltevex-Files/zip/master"
            My.Settings.DLFile = "C:\R06\Caltevex-Files.zip"
            My.Settings.DesktopCheck = "\Caltevex-Files-master"
        Else
            My.Settings.DLSource = Me.SourceBox.text
            My.Settings.DLFile = "C:\R06\Other-Files.zip"
            My.Settings.DesktopCheck = "\Other-Files-master"
        End If
        ' Settings are saved before the fade-out starts, so the restarted application reads the
        ' new source.
        My.Settings.Save()
        FadeOutTimer.Start()
    End Sub

    Private Sub FadeOutTimer_Tick(sender As Object, e As EventArgs) Handles FadeOutTimer.Tick
        Me.Opacity -= 0.1
        If Me.Opacity = 0 Then
            FadeOutTimer.Stop()
            ' Restarts only after the form is fully transparent.
            Application.Restart()
        End If
    End Sub
End Class
