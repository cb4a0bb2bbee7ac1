''' <summary>Job 7: voice commands heard by the microphone.</summary>
Public Class VoiceTests

    <Fact>
    Public Sub SpokenGoFranceRunsFranceAndAPhraseOutsideTheGrammarRunsNothing()
        App.Run(Sub()
                    Dim main = App.Start()
                    ' The first mouse-up only speaks the instructions, and the second starts
                    ' listening, which shows lblDetected.
                    App.MouseUp(main.PicMic)
                    Assert.True(App.Said("click to listen, right click the mike icon at any time for speech context"))
                    App.MouseUp(main.PicMic)
                    Assert.True(main.lblDetected.Visible)
                    Dim before = App.Spoken().Count
                    App.Say("go nowhere")
                    ' Pumping for a second gives recognition time to act, so an unchanged spoken
                    ' count means "go nowhere" really ran nothing.
                    App.Pump(1000)
                    Assert.Equal(before, App.Spoken().Count)
                    Assert.Equal("Go World", main.lblCountry.Text)
                    ' A phrase that is not recognised writes no Country.txt.
                    Assert.Null(App.Read("Country.txt"))
                    App.MouseUp(main.PicMic)
                    App.Say("go france")
                    Assert.True(App.Said("france. bohn jeur"))
                    ' Country.txt is written some time after the speech, so the test polls for "F"
                    ' instead of reading it at once.
                    Assert.True(App.WaitFor(Function() App.Read("Country.txt") = "F"))
                    Assert.Equal("Bonjour (Hello)", main.TextBox.Text)
                    Assert.Contains("PicAmazonFR", App.Logos(main))
                End Sub)
    End Sub
End Class
