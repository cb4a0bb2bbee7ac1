Imports GoWorld.My

''' <summary>
''' Jobs 13 to 17: hide and show, the strip colour, the downloaders, restart and shutdown, exit;
''' and the rules of a drag of the top bar, which hides the bar too.
''' </summary>
Public Class ToolbarTests

    ''' <summary>On the strip of a hidden bar: left shows the bar, right opens My Notes, middle listens.</summary>
    <Theory>
    <InlineData(MouseButtons.Left)>
    <InlineData(MouseButtons.Right)>
    <InlineData(MouseButtons.Middle)>
    Public Sub HideLeavesAStripThatAnswersEachButton(button As MouseButtons)
        App.Run(Sub()
                    Dim main = App.Start()
                    ' Hiding leaves two pixels of the form on screen: Top becomes -Height + 2.
                    main.btnHide2.PerformClick()
                    Assert.Equal(-main.Height + 2, main.Top)
                    App.MouseUp(main.lblBottom, button)
                    ' Only the left button brings the bar back, to Top 64. The right and middle
                    ' buttons leave it at -Height + 2.
                    Assert.Equal(If(button = MouseButtons.Left, 64, -main.Height + 2), main.Top)
                    Assert.Equal(button = MouseButtons.Right, MyProject.Forms.Notes.Visible)
                    ' The middle button shows lblDetected, the visible sign of listening.
                    Assert.Equal(button = MouseButtons.Middle, main.lblDetected.Visible)
                    App.MouseUp(main.lblBottom) ' shown again, listening stopped
                End Sub)
    End Sub

    <Theory>
    <InlineData(DialogResult.OK)>
    <InlineData(DialogResult.Cancel)>
    Public Sub ChosenStripColourIsSavedAndRestoredAtStart(answer As DialogResult)
        ' The answer is set before Run so that the colour dialog returns it. The Finally block
        ' restores OK for the other tests.
        App.AnswerWith(answer)
        Try
            App.Run(Sub()
                        Dim main = App.Start()
                        ' On Cancel the expected colour is the one the strip already had, read
                        ' before the dialog opens.
                        Dim want = If(answer = DialogResult.OK, Color.Red, main.lblBlueBar.BackColor).ToArgb()
                        main.ColorDialog1.Color = Color.Red
                        main.StripColorToolStripMenuItem.PerformClick()
                        ' Exactly one dialog, the colour dialog, is expected.
                        Assert.Equal({"Color"}, App.Dialogs())
                        Assert.Equal(want, main.lblBlueBar.BackColor.ToArgb())
                        Dim saved = App.Read("GOcolor1.txt")
                        ' A second start gets only the saved colour file, or no files if none was
                        ' written. The colour must therefore come from GOcolor1.txt or, on Cancel,
                        ' stay at the start colour.
                        main = App.Start(files:=If(saved Is Nothing, Nothing, New Dictionary(Of String, String) From {{"GOcolor1.txt", saved}}))
                        Assert.Equal(want, main.lblBlueBar.BackColor.ToArgb())
                    End Sub)
        Finally
            App.AnswerWith(DialogResult.OK)
        End Try
    End Sub

    ''' <summary>A downloader that is not installed says so and opens the downloader menu; a Get… item speaks how to get one.</summary>
    <Theory>
    <InlineData("MenuUmmyVideoDownloader", "the ummy video downloader program, is not installed on this computer.")>
    <InlineData("MenuFreeYouTubeDownloader", "the free youtube downloader program, is not installed on this computer.")>
    <InlineData("MenuYTDVideoDownloader", "the ytd video downloader program, is not installed on this computer.")>
    <InlineData("MenuFLVdownloader", "the flv downloader program, is not installed on this computer.")>
    <InlineData("GetFreeYouTubeDownloader", "free youtube downloader, now click on the google icon, g, in the go window to get the downloader software. you will have a choice of which website you want to go to to get that software.")>
    Public Sub DownloaderItemsSpeak(item As String, spoken As String)
        App.Run(Sub()
                    Dim main = App.Start()
                    ' Items are looked up by name in the ContextYTD menu's item collection.
                    main.ContextYTD.Items(item).PerformClick()
                    Assert.True(App.Said(spoken))
                    ' Items named "Menu…" leave the downloader menu open, while the Get item does
                    ' not.
                    Assert.Equal(item.StartsWith("Menu"), main.ContextYTD.Visible)
                End Sub)
    End Sub

    ''' <summary>The `shutdown` first on PATH is a wrapper that logs what reaches stubs/shutdown.</summary>
    <Theory>
    <InlineData("RestartToolStripMenuItem", "-r")>
    <InlineData("ShutdownToolStripMenuItem", "-s")>
    Public Sub RestartAndShutdownRunTheSystemCommand(item As String, request As String)
        ' Each row gets its own folder under AppData, so restart and shutdown never share a log.
        Dim folder = Path.Combine(App.AppData, "bin-" & item)
        Dim log = Path.Combine(folder, "log")
        Directory.CreateDirectory(folder)
        ' The wrapper script passes its arguments on to the stub and appends the stub's output to
        ' the log. The test expects one line such as "shutdown: -r" for a restart.
        File.WriteAllText(Path.Combine(folder, "shutdown"), "#!/bin/sh" & vbLf & """" & App.Stubs & "/shutdown"" ""$@"" >> """ & log & """" & vbLf)
        ' chmod +x is awaited so the script can be executed before PATH points at it.
        Process.Start("chmod", "+x " & Path.Combine(folder, "shutdown")).WaitForExit()
        Dim saved = Environment.GetEnvironmentVariable("PATH")
        ' The folder is put first on PATH with a ":" separator, so this wrapper is found before
        ' any other shutdown. The Finally block puts the old PATH back.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & saved)
        Try
            App.Run(Sub()
                        Dim main = App.Start()
                        CType(main.ComputerToolStripMenuItem.DropDownItems(item), ToolStripMenuItem).PerformClick()
                        Assert.True(main.Top < 0)
                        ' The command runs later, so the log is polled. Comparing the whole file
                        ' shows the command ran exactly once with the one flag.
                        Assert.True(App.WaitFor(Function() File.Exists(log) AndAlso File.ReadAllText(log) = "shutdown: " & request & vbLf))
                    End Sub)
        Finally
            Environment.SetEnvironmentVariable("PATH", saved)
        End Try
    End Sub

    <Fact>
    Public Sub ExitSaysGoodbyeAndClosesTheForms()
        App.Run(Sub()
                    Dim main = App.Start()
                    Dim notes = MyProject.Forms.Notes
                    App.Click(main.PicMyNotes)
                    Assert.True(notes.Visible)
                    main.ToolStripExit.PerformClick()
                    ' The goodbye ends with the user name in lowercase.
                    Assert.True(App.Said("goodbye, " & LCase(Environment.UserName)))
                    Assert.False(notes.Visible)
                    ' Exit closes both windows: Notes is no longer visible and the main form is
                    ' disposed.
                    Assert.True(main.IsDisposed)
                End Sub)
    End Sub

    ''' <summary>Where a drop of the top bar ends: hidden, pulled in from the left or right edge, docked at the top.</summary>
    <Theory>
    <InlineData(100, -40, 100, -306)>
    <InlineData(-50, 100, 0, 100)>
    <InlineData(5000, 100, -8, 100)>
    <InlineData(100, 20, 100, 0)>
    <InlineData(100, -10, 100, 0)>
    Public Sub DropFollowsTheEdgeRules(left As Integer, top As Integer, wantLeft As Integer, wantTop As Integer)
        App.Run(Sub()
                    Dim main = App.Start()
                    ' Left and Top are set directly, and a MouseUp on the top bar then applies the
                    ' drop rules without any drag.
                    main.Left = left
                    main.Top = top
                    App.MouseUp(main.PicTopBar)
                    ' A negative expected Left is counted from the right edge. For -8 the form
                    ' must sit at screen width minus form width minus 8, so an off-screen Left of
                    ' 5000 is pulled back in, while -50 is pulled to 0.
                    If wantLeft < 0 Then wantLeft += Screen.PrimaryScreen.Bounds.Width - main.Width
                    Assert.Equal(wantLeft, main.Left)
                    ' Top 20 and -10 both dock to 0, while -40 hides the bar at -306.
                    Assert.Equal(wantTop, main.Top)
                End Sub)
    End Sub

    <Fact>
    Public Sub DragKeepsTheGripAndAHiddenBarComesBackWhereItWasDropped()
        App.Run(Sub()
                    Dim main = App.Start()
                    ' The cursor starts 100 pixels right of and 5 below the form's corner, on the
                    ' grip, and then moves 50 right and 100 down.
                    Cursor.Position = New Point(main.Left + 100, main.Top + 5)
                    App.Raise(main.PicTopBar, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                    Cursor.Position = New Point(main.Left + 150, main.Top + 105)
                    App.Raise(main.PicTopBar, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                    App.MouseUp(main.PicTopBar)
                    ' Keeping the grip offset moves the form by the cursor's change of (50, 100).
                    ' The result (366, 164) implies a start at (316, 64), the same Top that a left
                    ' click on the strip restores.
                    Assert.Equal(New Point(366, 164), main.Location)
                    ' A drop at Top -40 hides the bar, so Top ends up below -40, as in the -306
                    ' row.
                    main.Top = -40
                    App.MouseUp(main.PicTopBar)
                    Assert.True(main.Top < -40)
                    App.MouseUp(main.lblBottom)
                    ' A click on the strip brings the bar back to where it was last dropped in
                    ' view, (366, 164), not to the start position.
                    Assert.Equal(New Point(366, 164), main.Location)
                End Sub)
    End Sub
End Class
