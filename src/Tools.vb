''' <summary>
''' Lets the user drag a tool window by its body or its top label, and offers buttons that back up
''' and restore the application's data folder with spoken feedback. Mouse-down stores the cursor's
''' offset in shared fields, mouse-move repositions the window while the drag flag is set, and
''' mouse-up clears the flag, keeps the window horizontally on screen and hides it if it is released
''' above the top edge. Backup saves notes and then replaces the copy folder with a fresh copy of
''' the data folder. Restore copies the backup over the data folder and reloads notes settings
''' through Main. Results are announced through Main.speak, and clicking the window stops speech.
''' </summary>
Public Class Tools

    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        On Error Resume Next
        drag = True
        ' Stores the cursor's offset from the window corner. For example, cursor X 500 with Left
        ' 300 gives mousex 200, which MouseMove subtracts so the grab point stays under the
        ' cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        On Error Resume Next
        ' Moves the window only while a drag begun in MouseDown is active. Continuing the example,
        ' cursor X 550 sets Left to 350.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Me_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
        ' Clamps Left to the range 0 through screen width minus window width, so a 1920-wide
        ' screen and a 400-wide window give a limit of 1520. Top is not clamped; releasing the
        ' window above -8 hides it instead.
        If Me.Left < 0 Then Me.Left = 0
        If Me.Left > My.Computer.Screen.Bounds.Width - Me.Width Then Me.Left = My.Computer.Screen.Bounds.Width - Me.Width
        If Me.Top < -8 Then Me.Hide()

    End Sub

    ''' <summary>
    ''' Repeats the form's drag handling so the top label also works as a grab handle, sharing the
    ''' drag, mousex and mousey fields.
    ''' </summary>
    Private Sub lblTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTop.MouseDown
        On Error Resume Next
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub lblTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTop.MouseMove
        On Error Resume Next
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub lblTop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTop.MouseUp
        drag = False
        If Me.Left < 0 Then Me.Left = 0
        If Me.Left > My.Computer.Screen.Bounds.Width - Me.Width Then Me.Left = My.Computer.Screen.Bounds.Width - Me.Width
        If Me.Top < -8 Then Me.Hide()

    End Sub

    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Main.StopSpeaking()

    End Sub

    Private Sub HideMe()

        Me.Close()

    End Sub

    Private Sub btnHide2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHide2.MouseEnter
        btnHide2.ForeColor = Color.White
    End Sub

    Private Sub btnHide2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHide2.MouseLeave
        btnHide2.ForeColor = Color.Gray
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Main.speak(Label1.Text)
    End Sub

    Private Sub btnCopy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy1.Click
        On Error Resume Next
        ' Notes are written first so the copy taken below includes whatever WriteNotes saves.
        Notes.WriteNotes()

        My.Computer.FileSystem.DeleteDirectory(Main.ApplicationData & "\GoWorldDataCOPY", Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)
        ' Clears any error from deleting the old copy, such as the folder not existing on a first
        ' backup, so the spoken result reflects only the copy step.
        Err.Clear()
        My.Computer.FileSystem.CopyDirectory(Main.ApplicationData & "\GoWorldData", Main.ApplicationData & "\GoWorldDataCOPY", True)
        If Err.Number = 0 Then Main.speak("backup copy complete.") Else Main.speak("backup copy failed.")
        Label1.Focus()
    End Sub

    Private Sub btnCopy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy2.Click
        On Error Resume Next
        ' Restore needs an existing backup folder. Without one, the user is told and nothing is
        ' copied.
        If My.Computer.FileSystem.DirectoryExists(Main.ApplicationData & "\GoWorldDataCOPY") = False Then
            Main.speak("a backup folder does not exist at this time")
            Label1.Focus()
            Exit Sub
        End If

        My.Computer.FileSystem.CopyDirectory(Main.ApplicationData & "\GoWorldDataCOPY", Main.ApplicationData & "\GoWorldData", True)

        ' Captures the error state before the settings reload, so the spoken result describes the
        ' copy rather than the reload.
        Dim failed = Err.Number <> 0
        Main.LoadNotesSettings()
        If failed Then Main.speak("restore from backup copy failed.") Else Main.speak("restore from backup copy complete.")
        Label1.Focus()
    End Sub

    Private Sub Tools_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Focus()
    End Sub

    Private Sub btnHide2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHide2.Click
        Me.Hide()
    End Sub

    Private Sub Label1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        Me.Focus()
    End Sub

    Private Sub btnCopy1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy1.MouseHover
        Me.Focus()
    End Sub

    Private Sub btnCopy2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy2.MouseHover
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Entering the form, the label or either copy button gives this window focus.
    ''' </summary>
    Private Sub Tools_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        Me.Focus()
    End Sub


End Class
