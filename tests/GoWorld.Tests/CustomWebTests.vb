''' <summary>Job 5: the custom webs Web1 to Web10 (save, launch, remove) and their rules.</summary>
Public Class CustomWebTests

    <Fact>
    Public Sub SaveLaunchAndRemoveAWeb()
        App.Run(Sub()
                    Dim main = App.Start()
                    ' Before any web is configured, a left click on Web1 only speaks the setup
                    ' hint.
                    App.MouseUp(main.lblCustom1)
                    Assert.True(App.Said("right click webs 1 thru 10 to configure your custom web sites."))
                    main.MenuCustom5Name.Text = "Trucks"
                    main.MenuCustom5URL.Text = "www.trucks.com"
                    main.MenuCustom5Notes.Text = "Pat"
                    ' Saving writes the three boxes to three files numbered after the web
                    ' (Custom5Name, Custom5URL, Custom5Notes) and puts the name on the label.
                    main.MenuCustom5Save.PerformClick()
                    Assert.True(App.Said("saved"))
                    Assert.Equal("Trucks", main.lblCustom5.Text)
                    Assert.Equal({"Trucks", "www.trucks.com", "Pat"}, {App.Read("Custom5Name.txt"), App.Read("Custom5URL.txt"), App.Read("Custom5Notes.txt")})
                    App.MouseUp(main.lblCustom5)
                    Assert.True(App.Said("trucks.com"))
                    ' A launch moves the main form above the screen, so Top below zero is how
                    ' these tests tell that a site was opened.
                    Assert.True(main.Top < 0)
                    ' Removing does not delete the files. It writes the placeholder words
                    ' "ShortName", "URL" and "Notes" back into them and resets the caption to
                    ' "Web5".
                    main.MenuCustom5Remove.PerformClick()
                    Assert.True(App.Said("removed"))
                    Assert.Equal("Web5", main.lblCustom5.Text)
                    Assert.Equal({"ShortName", "URL", "Notes"}, {App.Read("Custom5Name.txt"), App.Read("Custom5URL.txt"), App.Read("Custom5Notes.txt")})
                End Sub)
    End Sub

    ''' <summary>Web1 saves only once one of its boxes was clicked (its text turns black).</summary>
    <Fact>
    Public Sub Web1SavesOnlyAfterAnEdit()
        App.Run(Sub()
                    Dim main = App.Start()
                    ' With no box clicked yet, saving only speaks the refusal, and Custom1URL.txt
                    ' is never created, so Read returns Nothing.
                    main.MenuCustom1Save.PerformClick()
                    Assert.True(App.Said("no changes have been made. there is nothing to save"))
                    Assert.Null(App.Read("Custom1URL.txt"))
                    ' Clicking the URL box is what counts as the edit that lets Web1 save.
                    main.MenuCustom1URL.PerformClick()
                    main.MenuCustom1URL.Text = "trucks.com"
                    main.MenuCustom1Save.PerformClick()
                    Assert.True(App.Said("saved"))
                    Assert.Equal("trucks.com", App.Read("Custom1URL.txt"))
                End Sub)
    End Sub

    ''' <summary>
    ''' mail.google.com opens over https: Web1 says "google mail", the others the address. A saved
    ''' name "ShortName" shows the default caption, and such a web, or a right click, does nothing.
    ''' </summary>
    <Theory>
    <InlineData(1, "Mail", False, "google mail")>
    <InlineData(7, "Mail", False, "mail.google.com")>
    <InlineData(8, "ShortName", False, Nothing)>
    <InlineData(9, "Mail", True, Nothing)>
    Public Sub LaunchRules(n As Integer, name As String, right As Boolean, spoken As String)
        App.Run(Sub()
                    Dim main = App.Start(files:=New Dictionary(Of String, String) From {
                        {$"Custom{n}Name.txt", name}, {$"Custom{n}URL.txt", "mail.google.com"}})
                    Dim label = main.Controls($"lblCustom{n}")
                    ' Only the saved name "Mail" appears as the caption. The name "ShortName"
                    ' falls back to "Web" plus the number, so row 8 expects "Web8".
                    Assert.Equal(If(name = "Mail", name, $"Web{n}"), label.Text)
                    ' The speech count is taken before the click so that the silent cases can be
                    ' proven by an unchanged count.
                    Dim before = App.Spoken().Count
                    App.MouseUp(label, If(right, MouseButtons.Right, MouseButtons.Left))
                    If spoken Is Nothing Then
                        ' The silent cases wait 300 ms through Pump before checking that nothing
                        ' more was spoken and that the form is still on screen.
                        App.Pump(300)
                        Assert.Equal(before, App.Spoken().Count)
                        Assert.True(main.Top >= 0)
                    Else
                        Assert.True(App.Said(spoken))
                        Assert.True(main.Top < 0)
                    End If
                End Sub)
    End Sub
End Class
