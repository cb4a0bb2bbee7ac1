' This code hides and shows the main form, launches external programs and folders, and runs voice
' commands through the System.Speech recognizer `sr`. To hide, `HideMe` slides the form up until
' only a strip of it shows, and `ShowMe` moves it back to the position saved in `lastleft` and
' `lasttop`. The `swShowMe` flag holds "y" or "n" to record the current state. Voice control
' follows a fixed path: `addGrammar` loads the phrases and the microphone, a mic click calls
' `ListenOn`, `reco_SpeechRecognized` matches one phrase, and then it calls `ListenOff`.
' `ListenTimer` is restarted when listening begins and stopped when a phrase arrives.
Imports System.Speech
Imports VB = Microsoft.VisualBasic
Imports System.Speech.Synthesis
Imports System.Threading
Imports System.Media
Imports Microsoft.Win32
Imports System.Speech.Recognition
Imports System.Drawing
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shown while the recognizer is listening; `ListenOff` and a right click on the mic hide it
    ''' again.
    ''' </summary>
    Friend WithEvents lblDetected As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts a downloader from one fixed install path, which throws if the file is missing. On
    ''' success it speaks the name and hides the form; on failure it speaks `msg` and pops up
    ''' `ContextYTD` beside `picYTDownloader`.
    ''' </summary>
    Public Sub YTD()
        Dim msg As String = "The YTD Video Downloader program, is not installed on this computer."
        Try
            Diagnostics.Process.Start(HomeDrive & "\Program Files (x86)\GreenTree Applications\YTD Video Downloader\ytd.exe")
            speak("Y T D, Video Downloader ")
            HideMe()
            Exit Sub
        Catch ex As Exception
            speak(msg)
            Sleep(500)
            ContextYTD.Show()
            ' The menu opens a quarter of the way across and three quarters of the way down the
            ' picture, in screen terms. For example, Left=100, picYTDownloader.Left=20 and
            ' Width=40 give x = 100+20+10 = 130.
            ContextYTD.Show(CInt(Left + picYTDownloader.Left + picYTDownloader.Width * 0.25), CInt(Top + picYTDownloader.Top + picYTDownloader.Height * 0.75))
        End Try

    End Sub
    ''' <summary>
    ''' Follows the same pattern as `YTD`, but the path is under the local application data folder.
    ''' </summary>
    Public Sub Ummy()
        Dim msg As String = "The Ummy Video Downloader program, is not installed on this computer."
        Try
            Diagnostics.Process.Start(LocalApplicationData & "\UmmyVideoDownloader\UmmyVideoDownloader.exe")
            speak("Ummy Video, Downloader")
            HideMe()
            Exit Sub
        Catch ex As Exception
            speak(msg)
            Sleep(500)
            ContextYTD.Show()
            ContextYTD.Show(CInt(Left + picYTDownloader.Left + picYTDownloader.Width * 0.25), CInt(Top + picYTDownloader.Top + picYTDownloader.Height * 0.75))
        End Try

    End Sub
    ''' <summary>
    ''' Tries four install locations in order, and each empty Catch falls through to the next. Only
    ''' a failure of the last attempt speaks `msg` and shows the menu.
    ''' </summary>
    Public Sub FLV()
        Dim msg As String = "The FLV Downloader program, is not installed on this computer."
        Try
            Diagnostics.Process.Start(HomeDrive & "\Program Files (x86)\Kotato\FLV Downloader\FLVDownloader.exe")
            speak("F L V, Downloader ")
            HideMe()
            ' Leaving here keeps the later Try blocks from starting a second copy from another
            ' path.
            Exit Sub
        Catch ex As Exception
        End Try

        Try
            Diagnostics.Process.Start(HomeDrive & "\Program Files (x86)\GreenTree Applications\FLV.com FLV Downloader\flvcomdownloader.exe")
            speak("F L V, Downloader ")
            HideMe()
            Exit Sub
        Catch ex As Exception
        End Try
        Try
            Diagnostics.Process.Start(UserPath & "\FLV Downloader\flvcomdownloader.exe")
            speak("F L V, Downloader ")
            HideMe()
            Exit Sub
        Catch ex As Exception
        End Try
        Try
            Diagnostics.Process.Start(HomeDrive & "\Program Files\GreenTree Applications\FLV.com FLV Downloader\flvcomdownloader.exe")
            speak("F L V, Downloader ")
            HideMe()
            Exit Sub
        Catch ex As Exception
            speak(msg)
            Sleep(500)
            ContextYTD.Show()
            ContextYTD.Show(CInt(Left + picYTDownloader.Left + picYTDownloader.Width * 0.25), CInt(Top + picYTDownloader.Top + picYTDownloader.Height * 0.75))
        End Try

    End Sub

    ''' <summary>
    ''' Opens a shell folder by its namespace string and not by a file path.
    ''' </summary>
    Private Sub MyPC()
        Diagnostics.Process.Start("::{20d04fe0-3aea-1069-a2d8-08002b30309d}") 'my computer
    End Sub
    Private Sub picMyPC_MouseLeave(sender As Object, e As System.EventArgs) Handles picMyPC.MouseLeave
        lblMyPC.Visible = False
    End Sub

    Private Sub picMyPC_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picMyPC.MouseUp
        ' Any error from the launch is ignored, so `HideMe` still runs.
        On Error Resume Next
        If e.Button = MouseButtons.Left Then
            MyPC()
            HideMe()
        End If
    End Sub

    Private Sub ShowMyNotes()
        ' Positions the notes window before showing it, so it appears in place and takes keyboard
        ' focus.
        Notes.UpperRight()
        Notes.Visible = True
        Notes.Focus()
    End Sub

    ''' <summary>
    ''' The hover handlers switch the button text to white while the pointer is over it and back to
    ''' gray when it leaves.
    ''' </summary>
    Private Sub btnHide2_MouseEnter(sender As Object, e As System.EventArgs) Handles btnHide2.MouseEnter
        btnHide2.ForeColor = Color.White
    End Sub

    Private Sub btnHide2_MouseLeave(sender As Object, e As System.EventArgs) Handles btnHide2.MouseLeave
        btnHide2.ForeColor = Color.Gray
    End Sub

    Private Sub btnDesktop_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles btnDesktop.DragEnter

    End Sub

    Private Sub btnDesktop_MouseEnter(sender As Object, e As System.EventArgs) Handles btnDesktop.MouseEnter
        btnDesktop.ForeColor = Color.White
    End Sub

    Private Sub btnDesktop_MouseLeave(sender As Object, e As System.EventArgs) Handles btnDesktop.MouseLeave
        btnDesktop.ForeColor = Color.Gray
    End Sub

    Private Sub btnHide2_Click(sender As Object, e As System.EventArgs) Handles btnHide2.Click

            ' `HideMe` also sets this cursor, so this line adds nothing beyond that call.
            lblBottom.Cursor = Cursors.Hand
            HideMe()

    End Sub
    Private Sub btnDesktop_Click(sender As Object, e As System.EventArgs) Handles btnDesktop.Click
        ShowDeskTop()
        TextBox.Focus  ' for future speech / keystrokes
    End Sub


    Private Sub ShowGOwindowToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ShowGOwindowToolStripMenuItem.Click
        ShowMe()
    End Sub

    Private Sub FirstTime()
        ' Writes the marker file before the reminder is spoken, and the modal `MsgBox` keeps the
        ' form waiting until it is dismissed.
        Dim msg As String = "This is a very important one time reminder. If you are new to this program, please be sure to view at least the short video entitled, Show/Hide. When done, close the video player window."
        showVideos()
        WriteMe("FirstTime.txt", "84")
        speak(msg)
        ' Lets pending window messages run before the thread pauses and the modal box opens.
        Application.DoEvents()
        Sleep(20)
        MsgBox(msg)
    End Sub

    ''' <summary>
    ''' Slides the form up so that only its bottom `delta` pixels stay on screen. For example,
    ''' Height=300 and delta=10 give Top=-290, which leaves a 10-pixel strip.
    ''' </summary>
    Public Sub HideMe()
        swShowMe = "n"

        lblBottom.Cursor = Cursors.Hand
        Top = -Height + delta
        ' Areas painted in the form's back color become see-through while the form is hidden;
        ' `ShowMe` restores `saveTranKey`.
        TransparencyKey = BackColor

    End Sub

    Public Sub ShowMe()
        ' Stops any listening first so that a pending recognition cannot run while the form
        ' reappears.
        ListenOff()
        TransparencyKey = saveTranKey
        Application.DoEvents()
        Left = lastleft
        Top = lasttop
        ' Clamps the restored position so the top edge is never above the screen; a saved lasttop
        ' of -50 becomes 0.
        If Top < 0 Then Top = 0
        lblBottom.Cursor = Cursors.Default
        swShowMe = "y"
        TextBox.Focus  ' for future speech / keystrokes

    End Sub

    ''' <summary>
    ''' Blocks the UI thread for the given milliseconds; nothing repaints in that time.
    ''' </summary>
    Public Sub Sleep(ByRef milliseconds)
        System.Threading.Thread.Sleep(milliseconds)
    End Sub


    Private Sub ListenOn()
        ' Every recognizer error is swallowed, so a missing microphone or grammar fails silently.
        On Error Resume Next

        QuietBoth()
        Application.DoEvents()
        ' Cancels any recognition in progress before starting a new one, because `RecognizeAsync`
        ' throws while another asynchronous recognition is running.
        sr.RecognizeAsyncCancel()
        Application.DoEvents()

        sr.RecognizeAsync()

        Application.DoEvents()
        lblDetected.Visible = True
        playclick()
        ' Turning the timer off and on restarts its interval from the moment listening begins.
        ListenTimer.Enabled = False
        ListenTimer.Enabled = True

    End Sub

    Private Sub ListenOff()
        On Error Resume Next
        Application.DoEvents()
        lblDetected.Visible = False

        ' Cancel drops the current input at once, and Stop then ends the asynchronous session.
        sr.RecognizeAsyncCancel()
        sr.RecognizeAsyncStop()
        Application.DoEvents()
    End Sub

    Private Sub PicMic_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PicMic.MouseUp
        On Error Resume Next
        QuietBoth()
        ' The first click only speaks a usage hint and sets `cnt82`; later clicks act on the mouse
        ' button.
        If cnt82 <> 82 Then
            cnt82 = 82
            speak("click to listen, right click the mike icon at any time for speech context")
            Exit Sub
        End If

        Select Case e.Button
            ' Left and middle clicks both start listening; a right click only hides the listening
            ' label.
            Case MouseButtons.Left
                ListenOn()
            Case MouseButtons.Middle
                ListenOn()
            Case MouseButtons.Right
                lblDetected.Visible = False
        End Select ' mouse button
    End Sub

    ''' <summary>
    ''' Must run before `ListenOn`, because it loads the phrase grammar and attaches the default
    ''' audio input to `sr`. Calling it again would add `gramRule` a second time, and any error that
    ''' causes is hidden by On Error Resume Next.
    ''' </summary>
    Private Sub addGrammar()
        On Error Resume Next

        gramRule.Add(gramSingle)
        gram.Rules.Add(gramRule)
        gram.Root = gramRule
        sr.LoadGrammar(New Grammar(gram))
        sr.SetInputToDefaultAudioDevice()

    End Sub

    Private Sub reco_SpeechDetected(sender As Object, e As System.Speech.Recognition.SpeechDetectedEventArgs) Handles sr.SpeechDetected
        On Error Resume Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs one command per listen: it stops the timer, matches the phrase, and then calls
    ''' `ListenOff`.
    ''' </summary>
    Private Sub reco_SpeechRecognized(sender As Object, e As System.Speech.Recognition.RecognitionEventArgs) Handles sr.SpeechRecognized
        On Error Resume Next

        ListenTimer.Enabled = False
        Application.DoEvents()

        ' Matching is on the exact recognized text and is case sensitive, so each Case must match
        ' its grammar phrase character for character, as in "go USA".
        Select Case e.Result.Text

            Case "go antarctica"
                GoAntarctica()
            Case "go australia"
                GoAustralia()
            Case "go brazil"
                GObrazil()
            Case "go canada"
                GoCanada()
            Case "go great britain"
                GoGreatBritain()
            Case "go netherlands"
                GoNetherlands()
            Case "go china"
                GOchina()
            Case "go france"
                GOfrance()
            Case "go germany"
                GOgermany()
            Case "go india"
                GOindia()
            Case "go italy"
                GOitaly()
            Case "go japan"
                GOjapan()
            Case "go mexico"
                GOMexico()
            Case "go nigeria"
                GONigeria()
            Case "go russia"
                GOrussia()
            Case "go spain"
                GOspain()

            ' Both "go USA" and the bare "USA" lead to the same action.
            Case "go USA"
                GOusa()

            Case "USA"
                GOusa()
            Case "go world"
                GOworld()

            Case "launch google"
                Google()
            Case "launch youtube"
                youtube()
            Case "launch bing"
                bing()
            Case "launch bank of america"
                boa()
            Case "launch citi bank"
                Citigroup()
            Case "launch forbes"
                Forbes()
            Case "launch wells fargo"
                Wellsfargo()
            Case "launch best buy"
                bestbuy()
            Case "launch target"
                Target()
            Case "launch wikipedia"
                wikipedia()
            Case "launch yahoo"
                yahoo()
            Case "launch amazon"
                amazon()
            Case "launch ask"
                ask()
            Case "launch ebay"
                ebay()
            Case "launch facebook"
                facebook()
            Case "launch CNN"
                CNN()
            Case "launch fox news"
                Foxnews()
            Case "launch new york times"
                nyTimes()
            Case "launch huffington post"
                HuffingtonPost()
            Case "launch the guardian"
                TheGuardian()
            Case "launch instagram"
                instagram()
            Case "launch linked in"
                linkedin()
            Case "launch microsoft"
                microsoft()
            Case "launch MSN"
                MSN()
            Case "launch pinterest"
                pinterest()
            Case "launch netflix"
                netflix()
            Case "launch reddit"
                reddit()
            Case "launch twitter"
                twitter()
            Case "launch chase bank"
                chase()
            Case "launch craigslist"
                craigslist()
            Case "launch ESPN"
                espn()
            Case "launch sports"
                espn()
            Case "launch go disney"
                godisney()
            Case "launch disney"
                godisney()
            Case "launch IMDB"
                imdb()
            Case "launch imgur"
                imgur()
            Case "launch paypal"
                paypal()
            Case "launch tumblr"
                tumblr()
            Case "launch walmart"
                Walmart()
            Case "launch home depot"
                HomeDepot()
            Case "launch ikea"
                Ikea()
            Case "launch weather"
                Weather()
            Case "launch zillow"
                Zillow()

            Case "my mail"
                GoMyMail()
            ' "my PC" and "my computer" do the same thing: open the folder and hide the form.
            Case "my PC"
                MyPC()
                HideMe()
            Case "my computer"
                MyPC()
                HideMe()
            Case "my desktop"
                ShowDeskTop()
            Case "my notes"
                ShowMyNotes()
            Case "read to me"
                ReadMe()
            Case "thank you"
                speak("you are welcome")
            ' Any recognized phrase that has no Case here gets a message box.
            Case Else
                MsgBox("Speech not recognized.")
        End Select

        ' Ends listening after every phrase, matched or not, so the user must click the mic again
        ' for the next command.
        ListenOff()
    End Sub

End Class
