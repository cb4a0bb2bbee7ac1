' A borderless-style video help window that the user drags by its body and that plays one of
' several WMV clips in an embedded Windows Media Player control. Each clip button plays the click
' sound through Main, hides the two silence labels, unmutes the player, loads its clip file and
' starts playback. Mouse-down, move and up handlers share the drag flag and the cursor offset
' fields to move the form. Closing shuts the player down before the form closes, then hands
' control back to Main.ShowMe.
Imports AxWMPLib

Public Class Videos
    ''' <summary>
    ''' Cursor offset from the form's top-left corner, captured on MouseDown; with the cursor at
    ''' X=500 and Left=300, mousex is 200.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' True only between MouseDown and MouseUp on the form itself, so MouseMove repositions the
    ''' form only while the button is held.
    ''' </summary>
    Dim drag As Boolean
    Private Sub me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        On Error Resume Next
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        On Error Resume Next
        ' Subtracting the stored offset keeps the grab point under the cursor: with mousex=200,
        ' moving the cursor to X=550 sets Left to 350.
        If drag = True Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Me_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False

        ' After a drag ends, a negative Top is reset to 0 so the form's upper edge cannot stay
        ' above the top of the screen.
        If Me.Top < 0 Then Me.Top = 0
    End Sub
    Private Sub Videos_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        ' Clicks on the form body go to Main.playNoSound rather than Main.playclick, which the
        ' clip buttons use.
        Call Main.playNoSound()
    End Sub

    Private Sub btnNavigation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavigation.Click
        ' On Error Resume Next lets each remaining step run even if an earlier one raises, such as
        ' a clip file that fails to load.
        On Error Resume Next

        Call Main.playclick()
        lblSilent.Visible = False
        lblSeconds.Visible = False
        ' Blocks the UI thread for 200 ms after the click sound and before the player is unmuted
        ' and loaded; only this button does so.
        Threading.Thread.Sleep(200)
        ' Unmuting comes before the URL is set so the new clip starts with sound.
        AxWindowsMediaPlayer1.settings.mute = False
        AxWindowsMediaPlayer1.URL = "ShowHide40seconds.wmv"
        AxWindowsMediaPlayer1.Ctlcontrols.fastReverse()
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub


    Private Sub btnSearching_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearching.Click
        On Error Resume Next

        Call Main.playclick()
        lblSilent.Visible = False
        lblSeconds.Visible = False
        AxWindowsMediaPlayer1.settings.mute = False
        AxWindowsMediaPlayer1.URL = "Research.wmv"
        AxWindowsMediaPlayer1.Ctlcontrols.fastReverse()
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    Private Sub btnMyNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMyNotes.Click
        On Error Resume Next
        Call Main.playclick()
        lblSilent.Visible = False
        lblSeconds.Visible = False
        AxWindowsMediaPlayer1.settings.mute = False
        AxWindowsMediaPlayer1.URL = "MyNotes.wmv"
        AxWindowsMediaPlayer1.Ctlcontrols.fastReverse()
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    Private Sub btnDownloaders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownloaders.Click
        On Error Resume Next
        Call Main.playclick()
        lblSilent.Visible = False
        lblSeconds.Visible = False
        AxWindowsMediaPlayer1.settings.mute = False
        AxWindowsMediaPlayer1.URL = "Downloaders100seconds.wmv"
        AxWindowsMediaPlayer1.Ctlcontrols.fastReverse()
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    Private Sub Videos_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ' Moving the pointer onto the form gives the player control keyboard focus.
        AxWindowsMediaPlayer1.Focus()
    End Sub

    Private Sub btnQuickLaunch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuickLaunch.Click
        On Error Resume Next
        Call Main.playclick()
        lblSilent.Visible = False
        lblSeconds.Visible = False
        AxWindowsMediaPlayer1.settings.mute = False
        AxWindowsMediaPlayer1.URL = "CustomLaunch.wmv"
        AxWindowsMediaPlayer1.Ctlcontrols.fastReverse()
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    Private Sub AxWindowsMediaPlayer1_ClickEvent(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_ClickEvent) Handles AxWindowsMediaPlayer1.ClickEvent
        Call Main.playNoSound()
    End Sub

    Private Sub AxWindowsMediaPlayer1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.Enter
        ' When the player control receives focus, the form is shown.
        Me.Show()
    End Sub

    Private Sub btnGoWorld_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoWorld.Click
        On Error Resume Next
        Call Main.playclick()
        lblSilent.Visible = False
        lblSeconds.Visible = False
        AxWindowsMediaPlayer1.settings.mute = False
        AxWindowsMediaPlayer1.URL = "GoWorld60seconds.wmv"
        AxWindowsMediaPlayer1.Ctlcontrols.fastReverse()
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub
    Private Sub meClose()
        ' The player is closed first and pending messages are pumped so playback has stopped
        ' before the form itself closes.
        AxWindowsMediaPlayer1.close()
        Application.DoEvents()
        Main.Sleep(100)
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Call meClose()
        ' Runs after the form has closed, returning the user to the main window.
        Call Main.ShowMe()
    End Sub

    Private Sub btnClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.ForeColor = Color.White
    End Sub

    Private Sub btnClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.ForeColor = Color.Gray
    End Sub

    Private Sub btnSpeech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeech.Click
        On Error Resume Next
        Call Main.playclick()
        lblSilent.Visible = False
        lblSeconds.Visible = False
        AxWindowsMediaPlayer1.settings.mute = False
        AxWindowsMediaPlayer1.URL = "Speech60seconds.wmv"
        AxWindowsMediaPlayer1.Ctlcontrols.fastReverse()
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    Private Sub Videos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
