' Makes the borderless main form draggable, reads and writes its data files, speaks text aloud and
' opens helper programs and menus for the downloader features. Mouse-down, move and up events from
' the form, its top bar and several labels all feed one shared drag routine, which keeps its state
' in the drag flag and the mousex and mousey offsets. Releasing the mouse either hides the form or
' pulls it back onto the screen and records its position. Spoken prompts go through speak, which
' always cancels any queued speech first, so each new prompt replaces the one before.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents HowitworksStoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator58 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StripColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator60 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblMyPC As System.Windows.Forms.Label
    Friend WithEvents lblDownloaders As System.Windows.Forms.Label
    Friend WithEvents lblMyNotes As System.Windows.Forms.Label
    Friend WithEvents lblREad2Me As System.Windows.Forms.Label
    Friend WithEvents lblSpeech As System.Windows.Forms.Label
    Friend WithEvents lblMyTools As System.Windows.Forms.Label
    Friend WithEvents lblMyMail As System.Windows.Forms.Label
    Friend WithEvents CitiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NYtimesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaunchWebsitesToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AOLMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleMailGmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftMailOutlookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YahooMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator43 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HowitworksMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator61 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ForbesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WellsFargoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HuffingtonPostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TheGuardianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomeDepotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IkeaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region " My main form Code"

    ''' <summary>
    ''' Stores where the cursor sits relative to the form's top-left corner, so the form later moves
    ''' without jumping. For example, with the cursor at X=500 and Left=300, mousex becomes 200.
    ''' </summary>
    Private Sub dragDown()
        On Error Resume Next

        drag = True
        mousex = (System.Windows.Forms.Cursor.Position.X - Me.Left)
        mousey = (System.Windows.Forms.Cursor.Position.Y - Me.Top)
    End Sub

    ''' <summary>
    ''' Does nothing unless dragDown has set drag first. Each move places the form so the grab
    ''' offset stays under the cursor: with mousex=200, a cursor X of 650 gives Left=450.
    ''' </summary>
    Private Sub dragMove()
        On Error Resume Next

        If drag Then
            Me.Top = (System.Windows.Forms.Cursor.Position.Y - mousey)
            Me.Left = (System.Windows.Forms.Cursor.Position.X - mousex)
        End If
    End Sub

    ''' <summary>
    ''' If the form is dropped more than 32 pixels above the screen top, it is hidden and returns
    ''' early, so lastleft and lasttop keep their old values. Otherwise the form is clamped
    ''' horizontally. For example, on a 1920-pixel screen a 400-wide form at Left 1600 is past 1520
    ''' and becomes 1512. A Top from 1 to 31 snaps to 0, while a Top from -32 to 0 is left as it is.
    ''' </summary>
    Private Sub dragUp()
        drag = False
        If Me.Top < -32 Then
            HideMe()

            Return
        End If
        If Me.Left < 0 Then
            Me.Left = 0
        End If
        If Me.Left > My.Computer.Screen.Bounds.Width - Me.Width Then
            Me.Left = My.Computer.Screen.Bounds.Width - Me.Width - 8
        End If
        If Me.Top < 32 And Me.Top > 0 Then
            Me.Top = 0
        End If
        lastleft = Me.Left
        lasttop = Me.Top
        ShowMe()
    End Sub

    ''' <summary>
    ''' The same three drag steps are wired to the form, the top bar and several labels, so a press
    ''' on any of them moves the whole window.
    ''' </summary>
    Private Sub me_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        dragDown()
    End Sub

    Private Sub Me_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        dragMove()
    End Sub

    Private Sub Me_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        dragUp()
    End Sub

    Private Sub PicTopBar_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicTopBar.MouseDown
        dragDown()
    End Sub

    Private Sub PicTopBar_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicTopBar.MouseMove
        dragMove()
    End Sub

    Private Sub PicTopBar_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicTopBar.MouseUp
        dragUp()
    End Sub

    'drag whole here to drag form set to all

    Private Sub lblQuietMusic_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblQuietMusic.MouseDown
        dragDown()
    End Sub

    Private Sub lblQuietMusic_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblQuietMusic.MouseMove
        dragMove()
    End Sub

    Private Sub lblQuietMusic_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblQuietMusic.MouseUp
        dragUp()
    End Sub

    Private Sub lblQuietSpeaking_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblQuietSpeaking.MouseDown
        dragDown()
    End Sub

    Private Sub lblQuietSpeaking_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblQuietSpeaking.MouseMove
        dragMove()
    End Sub

    Private Sub lblQuietSpeaking_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblQuietSpeaking.MouseUp
        dragUp()
    End Sub

    Private Sub lblVersion_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblVersion.MouseDown
        dragDown()
    End Sub

    Private Sub lblVersion_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblVersion.MouseMove
        dragMove()
    End Sub

    Private Sub lblVersion_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblVersion.MouseUp
        dragUp()
    End Sub

    ''' <summary>
    ''' The parameters are untyped, so they are Object. If the read fails, for example because the
    ''' file is missing, On Error Resume Next skips the assignment and the caller's MyText keeps
    ''' whatever it held before.
    ''' </summary>
    Public Sub ReadMe(ByVal fileName, ByRef MyText)
        On Error Resume Next


        MyText = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\" & fileName)

    End Sub

    ''' <summary>
    ''' Passing False overwrites the file instead of appending to it. Any write error is silently
    ''' skipped.
    ''' </summary>
    Public Sub WriteMe(ByVal fileName, ByVal MyText)
        On Error Resume Next
        My.Computer.FileSystem.WriteAllText(ApplicationData & "\GoWorldData\" & fileName, MyText, False)

    End Sub

    ''' <summary>
    ''' A click on the form's background puts the caret at the start of TextBox.
    ''' </summary>
    Private Sub Main_Click(sender As Object, e As System.EventArgs) Handles Me.Click
        TextBox.Focus()
        TextBox.Select(0, 0)
    End Sub

    ''' <summary>
    ''' Cancelling all queued speech before queueing new text means only the latest prompt is
    ''' spoken. The text is lowercased before it is queued.
    ''' </summary>
    Public Sub speak(ByVal text)
        On Error Resume Next

        synth.SpeakAsyncCancelAll()

        synth.SpeakAsync(LCase(text))

    End Sub

    ''' <summary>
    ''' Cancels every queued utterance and then queues a single space.
    ''' </summary>
    Public Sub StopSpeaking()
        On Error Resume Next
        synth.SpeakAsyncCancelAll()
        synth.SpeakAsync(" ")
    End Sub

    Public Sub ShowDeskTop()
        On Error Resume Next
        ' Win plus M (virtual key &H4D) minimizes all windows. Flag 2 is the key-up event that
        ' releases M, then Win.
        keybd_event(VK_LWIN, 0, 0, 0)
        keybd_event(&H4D, 0, 0, 0)
        keybd_event(&H4D, 0, 2, 0)
        keybd_event(VK_LWIN, 0, 2, 0)
    End Sub

    Private Sub lblCountry_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles lblCountry.DragEnter

    End Sub

    ''' <summary>
    ''' Shows lblCountry in black while the pointer is over it. On leave it returns to leaveColor
    ''' rather than to a fixed color.
    ''' </summary>
    Private Sub lblCountry_MouseEnter(sender As Object, e As System.EventArgs) Handles lblCountry.MouseEnter
        lblCountry.ForeColor = Color.Black
    End Sub

    Private Sub lblCountry_MouseLeave(sender As Object, e As System.EventArgs) Handles lblCountry.MouseLeave
        lblCountry.ForeColor = leaveColor
    End Sub

    Public Sub doGoogle()
        On Error Resume Next
        System.Diagnostics.Process.Start("https://google.com/")
    End Sub

    ''' <summary>
    ''' The wav path is relative, so it resolves against the current working directory. Background
    ''' mode returns at once, and a missing file is skipped by On Error Resume Next.
    ''' </summary>
    Public Sub Click1()
        On Error Resume Next
        My.Computer.Audio.Play("clickPCM.wav", AudioPlayMode.Background)
    End Sub

    Private Sub MenuFreeYouTubeDownloader_Click(sender As Object, e As System.EventArgs) Handles MenuFreeYouTubeDownloader.Click
        FreeYouTubeDownloader()
    End Sub

    ''' <summary>
    ''' The message is spoken asynchronously before the modal box opens, so the speech continues
    ''' while the box waits for the user.
    ''' </summary>
    Public Sub DownloaderInfo()
        Dim msg = "The 4 video downloaders are all FREE. You can get the video downloader of your choice by clicking on one of the Gets... Download and install as instructed. The video downloader installations may promote upgrades and/or installation of additional software that you may not want. Decline unwanted additional software as appropriate. If given the choice, choose custom installation and uncheck additional offers that you do not want. These video downloaders are very popular. Just be careful with the downloader installation setup."


        speak(msg)
        MsgBox(msg, MsgBoxStyle.Information, "Downloader Information")
    End Sub

    Private Sub MenuUmmyVideoDownloader_Click(sender As Object, e As System.EventArgs) Handles MenuUmmyVideoDownloader.Click
        Ummy()
    End Sub

    Private Sub MenuFLVdownloader_Click(sender As Object, e As System.EventArgs) Handles MenuFLVdownloader.Click
        FLV()
    End Sub

    Private Sub MenuYTDVideoDownloader_Click(sender As Object, e As System.EventArgs) Handles MenuYTDVideoDownloader.Click
        YTD()
    End Sub

    ''' <summary>
    ''' Reads back the name that the calling Get handler has just put into TextBox, so each handler
    ''' must set TextBox.Text before calling this.
    ''' </summary>
    Private Sub getDownloader()

        speak(TextBox.Text & ", now click on the google icon, G, in the Go window to get the downloader software. You will have a choice of which website you want to go to to get that software.")
    End Sub

    Private Sub GetFreeYouTubeDownloader_Click(sender As Object, e As System.EventArgs) Handles GetFreeYouTubeDownloader.Click
        TextBox.Text = "Free YouTube Downloader"
        getDownloader()
    End Sub

    Private Sub GetYTDVideoDownloader_Click(sender As Object, e As System.EventArgs) Handles GetYTDVideoDownloader.Click
        TextBox.Text = "YTD  Video Downloader"
        getDownloader()
    End Sub

    Private Sub GetUmmyVideoDownloader_Click(sender As Object, e As System.EventArgs) Handles GetUmmyVideoDownloader.Click
        TextBox.Text = "Ummy Video Downloader"
        getDownloader()
    End Sub

    Private Sub GetFLVDownloaderToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles GetFLVDownloaderToolStripMenuItem.Click
        TextBox.Text = "FLV Downloader"
        getDownloader()
    End Sub

    Private Sub picYTDownloader_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picYTDownloader.MouseUp
        ContextYTD.Show()
        ' Places the menu a quarter of the way across and three quarters down the picture, in
        ' screen terms. For example, with Me.Left 100, picture Left 20 and Width 40, x = 100 + 20
        ' + 10 = 130.
        ContextYTD.Show(Me.Left + picYTDownloader.Left + (picYTDownloader.Width * 0.25), Me.Top + picYTDownloader.Top + (picYTDownloader.Height * 0.75))
    End Sub

    ''' <summary>
    ''' Tries the 64-bit Program Files path first and then the x86 path. Process.Start throws when
    ''' the executable is absent, and the empty Catch lets the method fall through to the second
    ''' attempt.
    ''' </summary>
    Public Sub FreeYouTubeDownloader()

        Dim msg = "The Free YouTube Downloader program, is not installed on this computer."
        Try
            System.Diagnostics.Process.Start(HomeDrive & "\Program Files\Free YouTube Downloader\YouTubeDownloader.exe")
            speak("Free YouTube, Downloader. loading. please wait.")
            HideMe()
            ' Return inside the Try stops the method after a successful launch, so the x86 path is
            ' never tried.
            Return
        Catch ex As Exception
        Finally


        End Try
        Try
            System.Diagnostics.Process.Start(HomeDrive & "\Program Files (x86)\Free YouTube Downloader\YouTubeDownloader.exe")
            speak("Free YouTube, Downloader. loading. please wait.")
            HideMe()
            Return
        Catch ex As Exception
            ' Reached only when both launch paths have failed. It speaks the not-installed message
            ' and then, after Sleep(500), opens the same menu at the same spot as a click on the
            ' picture.
            speak(msg)
            Sleep(500)
            ContextYTD.Show()
            ContextYTD.Show(Me.Left + picYTDownloader.Left + (picYTDownloader.Width * 0.25), Me.Top + picYTDownloader.Top + (picYTDownloader.Height * 0.75))

        Finally

        End Try


    End Sub
#End Region
End Class
