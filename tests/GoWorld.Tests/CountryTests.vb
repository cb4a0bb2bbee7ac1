''' <summary>Job 2: going to a country or the world; job 9: world knowledge; the saved country restored at start.</summary>
Public Class CountryTests

    ''' <summary>
    ''' The twelve control names China should show as logos. They are compared with App.Logos in any
    ''' order after the China click, and none of them may remain visible while France is the
    ''' country.
    ''' </summary>
    Private Shared ReadOnly China As String() = {"pic360CH", "picBaidu", "picGmwCH", "PicGoogleHK", "picHaoSouCH", "PicOpen1CH",
                                                 "picQQ", "picSina", "picSohuCH", "picTaoBao", "picTmallCH", "picWeiboCH"}

    <Fact>
    Public Sub GoingToACountryGreetsShowsOnlyItsLogosAndSavesIt()
        App.Run(Sub()
                    Dim main = App.Start()
                    ' A pick made while France's logos still appear is dropped.
                    Dim pick As New Timer() With {.Interval = 300}
                    ' The tick handler stops the timer before clicking, so China is picked only
                    ' once, about 300 ms in, while the France click is still running. The saved
                    ' "F" and the empty intersection that follow show that this pick changed
                    ' neither the file nor the logos.
                    AddHandler pick.Tick, Sub()
                                              pick.Stop()
                                              main.ToolStripGOchina.PerformClick()
                                          End Sub
                    pick.Start()
                    main.ToolStripGOfrance.PerformClick()
                    ' Country.txt holds a short code rather than a name: "F" after France, "C"
                    ' after China and "W" after the world.
                    Assert.Equal("F", App.Read("Country.txt"))
                    Assert.Empty(App.Logos(main).Intersect(China))
                    main.ToolStripGOchina.PerformClick()
                    ' The spoken greeting is a lowercase phonetic form, while the text box gets
                    ' the accented greeting. Both come from the same click.
                    Assert.True(App.Said("china. nin how"))
                    Assert.Equal("Nín hǎo (Hello)", main.TextBox.Text)
                    Assert.Equal(China.OrderBy(Function(n) n), App.Logos(main).OrderBy(Function(n) n))
                    Assert.Equal("C", App.Read("Country.txt"))
                    main.ToolStripGoWorld.PerformClick()
                    Assert.True(App.Said("welcome to go world. hello to all earthlings."))
                    Assert.Equal("Hello to all earthlings.", main.TextBox.Text)
                    ' Going to the world clears every country logo and sets the label to "World".
                    ' It also overwrites the saved code, so the next start restores the world.
                    Assert.Empty(App.Logos(main))
                    Assert.Equal("World", main.lblCountry.Text)
                    Assert.Equal("W", App.Read("Country.txt"))
                End Sub)
    End Sub

    <Fact>
    Public Sub ClickOnTheCountryNameSpeaksItsKnowledge()
        App.Run(Sub()
                    Dim main = App.Start(files:=New Dictionary(Of String, String) From {{"Country.txt", "F"}})
                    App.MouseUp(main.lblCountry)
                    ' The knowledge text is spoken later, so the test polls with WaitFor and
                    ' matches only the opening words of the lowercase text.
                    Assert.True(App.WaitFor(Function() App.Spoken().Any(Function(s) s.StartsWith("france, in western europe, encompasses"))))
                    Assert.Equal("France", main.TextBox.Text)
                End Sub)
    End Sub

    ''' <summary>Each saved code has its own branch; an unknown code leaves the start label and no logos.</summary>
    <Theory>
    <InlineData("NG", "Nigeria")> <InlineData("AN", "Antarctica")> <InlineData("NL", "Netherlands")>
    <InlineData("AU", "Australia")> <InlineData("GB", "Great Britain")> <InlineData("C", "China")>
    <InlineData("CA", "Canada")> <InlineData("U", "USA")> <InlineData("S", "Spain")> <InlineData("I", "India")>
    <InlineData("B", "Brazil")> <InlineData("M", "Mexico")> <InlineData("J", "Japan")> <InlineData("G", "Germany")>
    <InlineData("F", "France")> <InlineData("R", "Russia")> <InlineData("IT", "Italy")> <InlineData("W", "World")>
    <InlineData("X", "Go World")>
    Public Sub SavedCountryCodeIsRestoredAtStart(code As String, label As String)
        App.Run(Sub()
                    Dim main = App.Start(files:=New Dictionary(Of String, String) From {{"Country.txt", code}})
                    Assert.Equal(label, main.lblCountry.Text)
                    ' A label containing "World" ("World", and "Go World" for the unknown code
                    ' "X") must come with no logos. Every named country must show at least one
                    ' logo.
                    Assert.Equal(label.Contains("World"), App.Logos(main).Count = 0)
                End Sub)
    End Sub
End Class
