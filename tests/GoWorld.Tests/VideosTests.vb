Imports GoWorld.My

''' <summary>Job 12: the videos, opened from the menu, played, and closed back to the toolbar.</summary>
Public Class VideosTests

    <Fact>
    Public Sub VideoButtonPlaysItsFileAndCloseShowsTheToolbar()
        App.Run(Sub()
                    Dim main = App.Start()
                    ' Opening the videos moves the main toolbar off the top of the screen.
                    main.ToolStripMenuItemShowVideos.PerformClick()
                    Dim videos = MyProject.Forms.Videos
                    Assert.True(videos.Visible)
                    Assert.True(main.Top < 0)
                    videos.btnNavigation.PerformClick()
                    ' The navigation button plays its own file, and the player's status text names
                    ' that file.
                    Assert.Equal("Playing ShowHide40seconds.wmv", videos.AxWindowsMediaPlayer1.StatusText)
                    videos.btnClose.PerformClick()
                    Assert.Equal("Closed", videos.AxWindowsMediaPlayer1.StatusText)
                    Assert.False(videos.Visible)
                    ' Closing the videos brings the toolbar back to Top 64.
                    Assert.Equal(64, main.Top)
                    ' Opened again: shown, and the welcome is not repeated.
                    main.ToolStripMenuItemShowVideos.PerformClick()
                    Assert.True(MyProject.Forms.Videos.Visible)
                    ' After two openings only one welcome has been spoken, so a second opening
                    ' stays silent.
                    Assert.Single(App.Spoken().Where(Function(s) s.StartsWith("welcome to the go world, video theatre.")))
                End Sub)
    End Sub
End Class
