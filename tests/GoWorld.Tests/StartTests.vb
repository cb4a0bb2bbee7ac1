''' <summary>Job 1: the start, first run and later runs.</summary>
Public Class StartTests

    <Fact>
    Public Sub FirstRunOpensVideosAndWritesFirstTime()
        App.Run(Sub()
                    ' A first run opens the Videos window, which appears later and so is awaited,
                    ' and writes "84" to FirstTime.txt.
                    App.Start(firstRun:=True)
                    Assert.True(App.WaitFor(Function() GoWorld.My.MyProject.Forms.Videos.Visible))
                    Assert.Equal("84", App.Read("FirstTime.txt"))
                    Assert.True(App.Said("welcome to the go world, video theatre. be sure to view the video named, show, hide."))
                End Sub)
    End Sub

    <Fact>
    Public Sub LaterRunRestoresTheSavedSettings()
        App.Run(Sub()
                    ' Each seeded file restores one setting: the country "GB", the notes text,
                    ' Web3's name and URL, the mail choice, the bank Tag and the strip colour.
                    Dim main = App.Start(files:=New Dictionary(Of String, String) From {
                        {"Country.txt", "GB"}, {"MyNotes.txt", "buy milk"}, {"Custom3Name.txt", "Trucks"},
                        {"Custom3URL.txt", "trucks.com"}, {"MyMailChoice.txt", "gmail"}, {"BankUSA.txt", "chase"},
                        {"GOcolor1.txt", "-16776961"}})
                    Assert.Equal("Great Britain", main.lblCountry.Text)
                    Assert.Contains("PicBBCuk", App.Logos(main))
                    Assert.Equal("buy milk", GoWorld.My.MyProject.Forms.Notes.TextBoxMyNotes.Text)
                    Assert.Equal("Trucks", main.lblCustom3.Text)
                    Assert.Equal("trucks.com", main.MenuCustom3URL.Text)
                    Assert.Equal("chase", main.PicBanksUSA.Tag)
                    ' The colour file holds a signed ARGB integer; the seeded value must come back
                    ' equal to Color.Blue.ToArgb().
                    Assert.Equal(Color.Blue.ToArgb(), main.lblBlueBar.BackColor.ToArgb())
                    App.MouseUp(main.PicMailBox)
                    ' Because "gmail" was restored, the first mailbox click launches straight away
                    ' instead of speaking the hint.
                    Assert.True(App.WaitFor(Function() main.Top < 0))
                End Sub)
    End Sub
End Class
