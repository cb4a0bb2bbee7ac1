''' <summary>
''' A movable, borderless-style notes window whose large text box serves as a scratch pad: releasing
''' a text selection either copies it to the clipboard or, when it looks like a web address, moves
''' it into the URL box for launching with the browser. CheckURL is the shared decision step; it
''' communicates through the fields swURL and MySelectedText, so callers must set MySelectedText
''' before calling it and read swURL afterwards. The notes text is saved through Main.WriteMe on
''' drag release, copy, hide, launch and backup. Several spoken prompts and hover labels play only
''' once per session.
''' </summary>
Public Class Notes
    ''' <summary>
    ''' swURL holds CheckURL's verdict, 1 for address-like text. It is reset to 0 at the start of
    ''' each check and after use. Each cnt field is a once-only flag: it is set to its own number on
    ''' first use, so later events take the shorter path.
    ''' </summary>
    Dim swURL = 0, cnt90 = 0, cnt91 = 0, cnt93 = 0, cnt94 = 0, cnt95 = 0
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Dim MySelectedText As String
    Private Sub Notes_Click(sender As Object, e As EventArgs) Handles Me.Click
        TextBoxMyNotes.Focus()
        TextBoxMyNotes.Select(0, 0)
    End Sub

    Private Sub me_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        On Error Resume Next
        drag = True
        ' Stores the cursor's offset from the form's corner so that MouseMove keeps the grab point
        ' under the cursor. For example, Left 100 and cursor X 130 give mousex 30; the cursor then
        ' moving to 200 puts Left at 170.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Me_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        On Error Resume Next
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Me_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        drag = False
        ' Clamps the form's position first and then saves the notes text on every drag release.
        ScreenAdjustNotes()
        WriteNotes()
    End Sub
    Sub ScreenAdjustNotes()
        If Me.Left < 0 Then Me.Left = 0
        ' A top edge slightly above the screen, between -8 and 0, snaps back to 0. Anything
        ' dragged higher than -8 hides the window instead.
        If Me.Top < 0 And Me.Top > -8 Then Me.Top = 0
        If Me.Top < -8 Then Me.Hide() Else
    End Sub

    Public Sub UpperRight()
        Me.Top = 96
        ' The form is right-aligned with a 16-pixel margin. A 1920-wide screen and a 300-wide form
        ' give Left 1604.
        Me.Left = My.Computer.Screen.Bounds.Width - Me.Width - 16

        TextBoxMyNotes.Focus()
        TextBoxMyNotes.Select(0, 0)
    End Sub
    Private Sub ShowMe()
        Me.Top = 0
        Me.Focus()
    End Sub
    Private Sub Notes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        UpperRight()
        Me.BringToFront()
    End Sub
    Private Sub TextBoxMyNotes_MouseEnter(sender As Object, e As EventArgs) Handles TextBoxMyNotes.MouseEnter
        TextBoxMyNotes.Focus()
        TextBoxMyNotes.Select(0, 0)
    End Sub
    Private Sub TextBoxMyNotes_MouseUp(sender As Object, e As EventArgs) Handles TextBoxMyNotes.MouseUp
        On Error Resume Next
        MySelectedText = Trim(TextBoxMyNotes.SelectedText)

        ' Lower-casing makes the suffix and prefix tests case-blind, while MySelectedText keeps
        ' the user's original casing.
        CheckURL(LCase(MySelectedText))

        If swURL = 1 Then
            txtURL.Text = MySelectedText
            ' The first valid address speaks the full instruction; later ones just say "valid".
            If cnt90 <> 90 Then
                cnt90 = 90
                Main.speak("valid URL format. click go URL above in green, to launch.")
                btnGOURL.Focus()
            Else
                Main.speak("valid")
                btnGOURL.Focus()
            End If
            ' A URL selection returns here, so it is neither copied to the clipboard nor saved.
            swURL = 0
            Exit Sub
        End If

        ' Nothing is copied when the trimmed selection is empty or the raw selection is exactly
        ' two characters long.
        If MySelectedText = "" Or TextBoxMyNotes.SelectionLength = 2 Then Exit Sub

        Clipboard.SetText(MySelectedText, TextDataFormat.Text)
        If cnt91 <> 91 Then
            cnt91 = 91
            Main.speak("coppeed to windows clipboard for quick paste")
        Else
            Main.speak("coppeed")
        End If

        WriteNotes()
    End Sub

    ''' <summary>
    ''' Sets swURL to 1 when address, the lower-case form of MySelectedText, holds no "@" or space and
    ''' contains a listed suffix anywhere. MySelectedText then gets "www." unless it has a prefix.
    ''' </summary>
    Private Sub CheckURL(ByVal address)
        On Error Resume Next
        swURL = 0
        If address.Contains("@") Then Exit Sub
        If address.Contains(" ") Then Exit Sub

        ' Suffixes match anywhere in the text, not only at the end. For example, "docs.cool"
        ' matches ".co" and "my.device" matches ".de", so both set swURL to 1.
        If address.contains(".com") Then
            swURL = 1
        ElseIf address.contains(".org") Then
            swURL = 1
        ElseIf address.contains(".net") Then
            swURL = 1
        ElseIf address.contains(".edu") Then
            swURL = 1
        ElseIf address.contains(".gov") Then
            swURL = 1
        ElseIf address.contains(".us") Then
            swURL = 1
        ElseIf address.contains(".int") Then
            swURL = 1
        ElseIf address.contains(".mil") Then
            swURL = 1
        ElseIf address.contains(".info") Then
            swURL = 1
        ElseIf address.contains(".biz") Then
            swURL = 1
        ElseIf address.contains(".fr") Then
            swURL = 1
        ElseIf address.contains(".br") Then
            swURL = 1
        ElseIf address.contains(".mx") Then
            swURL = 1
        ElseIf address.contains(".de") Then
            swURL = 1
        ElseIf address.contains(".hk") Then
            swURL = 1
        ElseIf address.contains(".jp") Then
            swURL = 1
        ElseIf address.contains(".it") Then
            swURL = 1
        ElseIf address.contains(".ru") Then
            swURL = 1
        ElseIf address.contains(".tk") Then
            swURL = 1
        ElseIf address.contains(".co") Then
            swURL = 1
        ElseIf address.contains(".me") Then
            swURL = 1
        ElseIf address.contains(".mobi") Then
            swURL = 1
        ElseIf address.contains(".tv") Then
            swURL = 1
        Else
            Exit Sub
        End If

        If address.StartsWith("www.") Then Exit Sub
        If address.StartsWith("http://") Then Exit Sub
        If address.StartsWith("https://") Then Exit Sub
        MySelectedText = "www." & MySelectedText
    End Sub

    Public Sub WriteNotes()
        ' Writes the whole text box under the fixed name MyNotes.txt on every call, overwriting
        ' the previous save through Main.WriteMe.
        Main.WriteMe("MyNotes.txt", TextBoxMyNotes.Text)
    End Sub

    Private Sub btnGOURL_Click(sender As Object, e As EventArgs) Handles btnGOURL.Click
        On Error Resume Next
        ' Saving and hiding run even when GOURL rejects the address and returns early.
        GOURL()
        WriteNotes()
        Main.HideMe()
    End Sub
    Private Sub GOURL()
        On Error Resume Next
        MySelectedText = txtURL.Text
        CheckURL(LCase(txtURL.Text))
        ' Either an empty box or a failed suffix check rejects the address, and it is spoken as
        ' invalid.
        If txtURL.Text = "" Or swURL = 0 Then
            Main.speak("a valid URL has not been entered")
            Exit Sub
        End If
        ' The address, with "www." where it had no prefix, is passed to the shell, which opens
        ' the default browser for it.
        Process.Start(MySelectedText)
        Main.speak("go")
    End Sub
    Private Sub btnQM_Click(sender As System.Object, e As System.EventArgs) Handles btnQM.Click
        Dim helpmsg = "The large text box in the My Notes window is a free form text area you can use to store any text data that you want. After entering your text, just select any text and that selected text will be copied to the windows clipboard for quick paste. You can also enter any valid URL in the large texbox. When you double click on any URL, that URL will get copied to the GO URL text box. You can then click GO URL to launch."
        Main.speak(helpmsg)
        MsgBox(helpmsg, 0, "My Notes Help")
    End Sub

    Private Sub picDrive_Click(sender As Object, e As EventArgs) Handles picDrive.Click
        ' The spoken description plays only on the first click; later clicks just save and open
        ' Tools.
        If cnt93 <> 93 Then
            cnt93 = 93
            Main.speak("backup and restore your my notes, personal data")
        End If
        WriteNotes()

        Tools.Show()
        Tools.Label1.Focus()
        ' Brings the Tools window back down onto the screen if its top edge is above the screen.
        If Tools.Top < 0 Then Tools.Top = 32

    End Sub

    Private Sub btnHide2_Click(sender As Object, e As EventArgs) Handles btnHide2.Click
        ' The notes are saved before the window hides, so hiding never loses typed text.
        WriteNotes()
        Me.Hide()
    End Sub
    Private Sub btnHide2_MouseEnter(sender As Object, e As EventArgs) Handles btnHide2.MouseEnter
        btnHide2.ForeColor = System.Drawing.Color.White
    End Sub
    Private Sub btnHide2_MouseLeave(sender As Object, e As EventArgs) Handles btnHide2.MouseLeave
        btnHide2.ForeColor = System.Drawing.Color.Gray
    End Sub
    Private Sub TextBoxMyNotes_SizeChanged(sender As Object, e As EventArgs) Handles TextBoxMyNotes.SizeChanged
    End Sub

    Private Sub TextBoxMyNotes_TextChanged(sender As Object, e As EventArgs) Handles TextBoxMyNotes.TextChanged

    End Sub

    Private Sub Notes_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        TextBoxMyNotes.Focus()
        TextBoxMyNotes.Select(0, 0)
    End Sub
    Private Sub PicSpeaker_Click(sender As Object, e As EventArgs) Handles PicSpeaker.Click
        Main.ReadMe()
    End Sub

    Private Sub PicSpeaker_MouseHover(sender As Object, e As EventArgs) Handles PicSpeaker.MouseHover
        ' The hint label appears only on the first hover. MouseLeave hides it, so later hovers
        ' show nothing.
        If cnt94 = 94 Then Exit Sub
        cnt94 = 94
        lblREad2Me.Visible = True
    End Sub

    Private Sub PicSpeaker_MouseLeave(sender As Object, e As EventArgs) Handles PicSpeaker.MouseLeave
        lblREad2Me.Visible = False
    End Sub

    Private Sub picDrive_MouseHover(sender As Object, e As EventArgs) Handles picDrive.MouseHover
        ' Like the speaker hint, the backup label is shown on the first hover only.
        If cnt95 = 95 Then Exit Sub
        cnt95 = 95
        lblBackupResstore.Visible = True
    End Sub

    Private Sub picDrive_Mouseleave(sender As Object, e As EventArgs) Handles picDrive.MouseLeave
        lblBackupResstore.Visible = False
    End Sub

End Class
