''' <summary>Job 10: My Notes, saved notes, an address selected in them and GO URL.</summary>
Public Class NotesTests

    <Fact>
    Public Sub NotesAreSavedAndASelectedAddressIsLaunched()
        App.Run(Sub()
                    Dim main = App.Start()
                    ' Notes is the default instance from My.Forms, the same window that the main
                    ' form's notes icon shows.
                    Dim notes = GoWorld.My.MyProject.Forms.Notes
                    App.Click(main.PicMyNotes)
                    Assert.True(notes.Visible)
                    ' The URL box does not yet hold a checked address, so GO URL only speaks the
                    ' refusal.
                    notes.btnGOURL.PerformClick()
                    Assert.True(App.Said("a valid url has not been entered"))
                    notes.TextBoxMyNotes.Text = "call Pat, see trucks.com"
                    notes.TextBoxMyNotes.Select(14, 10)
                    App.MouseUp(notes.TextBoxMyNotes)
                    Assert.Equal("www.trucks.com", notes.txtURL.Text)
                    Assert.True(App.Said("valid url format. click go url above in green, to launch."))
                    ' The main form is shown again before the launch, so Top dropping below zero
                    ' can only come from this GO URL click.
                    main.ShowMe()
                    notes.btnGOURL.PerformClick()
                    Assert.True(App.Said("go"))
                    Assert.True(main.Top < 0)
                    ' The selection "call Pat" contains an inner space, so it is copied rather
                    ' than placed in the URL box. The box is then filled by hand with a bare
                    ' address, and GO URL accepts it, speaking "go" a second time.
                    notes.TextBoxMyNotes.Select(0, 8)
                    App.MouseUp(notes.TextBoxMyNotes)
                    notes.txtURL.Text = "trucks.com"
                    notes.btnGOURL.PerformClick()
                    Assert.True(App.WaitFor(Function() App.Spoken().Where(Function(s) s = "go").Count() = 2))
                    notes.btnHide2.PerformClick()
                    Assert.False(notes.Visible)
                    ' Hiding the notes window leaves the text saved in MyNotes.txt.
                    Assert.Equal("call Pat, see trucks.com", App.Read("MyNotes.txt"))
                End Sub)
    End Sub

    ''' <summary>
    ''' The address check on a selection: a known suffix makes an address, "www." is added unless it
    ''' starts with www., http:// or https://; "@", an inner space or no suffix is copied instead.
    ''' </summary>
    <Theory>
    <InlineData("trucks.com", "www.trucks.com")>
    <InlineData("Trucks.com/Path", "www.Trucks.com/Path")>
    <InlineData("www.trucks.org", "www.trucks.org")>
    <InlineData("http://trucks.net", "http://trucks.net")>
    <InlineData("https://trucks.tv", "https://trucks.tv")>
    <InlineData("pat@trucks.com", Nothing)>
    <InlineData("a trucks.com", Nothing)>
    <InlineData("trucks", Nothing)>
    Public Sub AddressCheck(selection As String, address As String)
        App.Run(Sub()
                    App.Start()
                    Dim notes = GoWorld.My.MyProject.Forms.Notes
                    ' The selection is padded with a space on each side. The expected clipboard
                    ' text is the selection without that padding, so the check trims before it
                    ' decides; " trucks " becomes "trucks", which has no known suffix.
                    notes.TextBoxMyNotes.Text = $" {selection} "
                    notes.TextBoxMyNotes.SelectAll()
                    App.MouseUp(notes.TextBoxMyNotes)
                    If address Is Nothing Then
                        ' A rejected selection leaves the URL box with its placeholder text.
                        Assert.Equal("URL text area.", notes.txtURL.Text)
                        Assert.Equal(selection, Clipboard.GetText())
                        Assert.True(App.Said("coppeed to windows clipboard for quick paste"))
                    Else
                        Assert.Equal(address, notes.txtURL.Text)
                    End If
                End Sub)
    End Sub
End Class

''' <summary>Job 8: Read to me, the speaker icons read the clipboard's text aloud.</summary>
Public Class ReadToMeTests

    <Fact>
    Public Sub SpeakerReadsTheClipboard()
        App.Run(Sub()
                    Dim main = App.Start()
                    ' The clipboard text is spoken in lowercase.
                    Clipboard.SetText("Hello from the clipboard")
                    App.MouseUp(main.PicSpeaker)
                    Assert.True(App.Said("hello from the clipboard"))
                    Clipboard.Clear()
                    ' The Notes window's speaker answers a Click and the main speaker a MouseUp.
                    ' Both read the same clipboard, which is now empty.
                    App.Click(GoWorld.My.MyProject.Forms.Notes.PicSpeaker)
                    Assert.True(App.Said("there is nothing on the windows clipboard to reed."))
                    ' A right click speaks how the icon is used instead of reading the clipboard.
                    App.MouseUp(main.PicSpeaker, MouseButtons.Right)
                    Assert.True(App.Said("when you click the speaker icon, any text that was last coppeed to the windows clipboard, will be red to you. go ahead and click this icon again."))
                End Sub)
    End Sub
End Class
