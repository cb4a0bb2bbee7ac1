Imports System.Reflection

''' <summary>Job 3: launching a site from a line-1 button or a country logo.</summary>
Public Class LaunchTests

    <Fact>
    Public Sub GoogleSearchesTheTypedTextOrOpensGoogleAndHides()
        App.Run(Sub()
                    Dim main = App.Start()
                    ' The typed text has spaces on both sides. It is searched and written back to
                    ' the box trimmed, as "red apples".
                    main.TextBox.Text = "  red apples "
                    main.btnGoogle.PerformClick()
                    Assert.True(App.Said("searching, red apples"))
                    Assert.Equal("red apples", main.TextBox.Text)
                    Assert.True(main.Top < 0)
                    ' A box holding only a space counts as empty, so Google itself is opened and
                    ' just "google" is spoken.
                    main.TextBox.Text = " "
                    main.btnGoogle.PerformClick()
                    Assert.True(App.Said("google"))
                End Sub)
    End Sub

    <Fact>
    Public Sub CountryLogoLaunchesItsSite()
        App.Run(Sub()
                    ' The saved code "M" makes the start show Mexico's logos, PicLinioMX among
                    ' them, without any menu click.
                    Dim main = App.Start(files:=New Dictionary(Of String, String) From {{"Country.txt", "M"}})
                    Assert.Contains("PicLinioMX", App.Logos(main))
                    ' Logos are driven through App.Click, while the labels and icons elsewhere in
                    ' these tests are driven through App.MouseUp.
                    App.Click(main.PicLinioMX)
                    Assert.True(App.Said("linio"))
                    Assert.True(main.Top < 0)
                End Sub)
    End Sub
End Class

''' <summary>Job 4: the USA bank, news and store icons, chosen from their menus by a right click.</summary>
Public Class UsaIconTests

    ''' <summary>
    ''' Usa starts the app with Country.txt set to "U" so that the USA icons are present. An
    ''' optional file and value are added to the seeded files, which lets a test start with a saved
    ''' choice such as "nobank".
    ''' </summary>
    Private Shared Function Usa(Optional file As String = Nothing, Optional saved As String = Nothing) As Main
        Dim files As New Dictionary(Of String, String) From {{"Country.txt", "U"}}
        If file IsNot Nothing Then files(file) = saved
        Return App.Start(files:=files)
    End Function

    ''' <summary>
    ''' Find reads a non-public instance property of the form by name through reflection, so theory
    ''' rows can name controls as strings. If a name is wrong, GetProperty returns Nothing and the
    ''' call fails.
    ''' </summary>
    Private Shared Function Find(Of T)(main As Main, name As String) As T
        Return CType(main.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(main), T)
    End Function

    <Fact>
    Public Sub RightClickChoosesTheBankThatTheIconThenLaunches()
        App.Run(Sub()
                    Dim main = Usa()
                    ' With no bank chosen yet, a left click only speaks the hint and launches
                    ' nothing.
                    App.MouseUp(main.PicBanksUSA)
                    Assert.True(App.Said("right click for banking"))
                    App.MouseUp(main.PicBanksUSA, MouseButtons.Right)
                    Assert.True(main.ContextBanksUSA.Visible)
                    ' The menu item is chosen with a right-button MouseUp, the same button that
                    ' opened the menu.
                    App.MouseUp(main.ChaseToolStripMenuItem, MouseButtons.Right)
                    Assert.True(App.Said("chase bank is now your primary bank, click icon to launch."))
                    ' Choosing an item stores a lowercase key in the icon's Tag, puts the display
                    ' name in the tooltip and saves the key to BankUSA.txt, so the choice survives
                    ' a restart.
                    Assert.Equal("chase", main.PicBanksUSA.Tag)
                    Assert.Equal("Chase", main.ToolTip1.GetToolTip(main.PicBanksUSA))
                    Assert.Equal("chase", App.Read("BankUSA.txt"))
                    ' Choosing does not launch anything: the form stays on screen until the next
                    ' left click on the icon.
                    Assert.True(main.Top > 0)
                    App.MouseUp(main.PicBanksUSA)
                    Assert.True(App.Said("chase bank"))
                    ' The hide that follows a launch happens later, so it is polled with WaitFor
                    ' rather than checked at once.
                    Assert.True(App.WaitFor(Function() main.Top < 0))
                End Sub)
    End Sub

    ''' <summary>Each menu item stores a Tag that must match its Case in the icon's handler.</summary>
    <Theory>
    <InlineData("PicBanksUSA", "BankUSA.txt", "BankOfAmericaToolStripMenuItem", "boa", "bank of america")>
    <InlineData("PicBanksUSA", "BankUSA.txt", "CitiToolStripMenuItem", "citigroup", "citi bank")>
    <InlineData("PicBanksUSA", "BankUSA.txt", "ForbesToolStripMenuItem", "forbes", "forbes")>
    <InlineData("PicBanksUSA", "BankUSA.txt", "WellsFargoToolStripMenuItem", "wellsfargo", "wells fargo")>
    <InlineData("PicNewsUSA", "NewsUSA.txt", "CNNToolStripMenuItem", "cnn", "c n n")>
    <InlineData("PicNewsUSA", "NewsUSA.txt", "FoxNewsToolStripMenuItem", "foxnews", "fox news")>
    <InlineData("PicNewsUSA", "NewsUSA.txt", "HuffingtonPostToolStripMenuItem", "huffingtonpost", "huffington post")>
    <InlineData("PicNewsUSA", "NewsUSA.txt", "TheGuardianToolStripMenuItem", "theguardian", "the guardian")>
    <InlineData("PicNewsUSA", "NewsUSA.txt", "NYtimesToolStripMenuItem", "nytimes", "new york times")>
    <InlineData("PicStoresUSA", "StoresUSA.txt", "BestBuyToolStripMenuItem", "bestbuy", "best buy")>
    <InlineData("PicStoresUSA", "StoresUSA.txt", "TargetToolStripMenuItem", "target", "target")>
    <InlineData("PicStoresUSA", "StoresUSA.txt", "WalmartToolStripMenuItem", "walmart", "walmart")>
    <InlineData("PicStoresUSA", "StoresUSA.txt", "HomeDepotToolStripMenuItem", "homedepot", "home depot")>
    <InlineData("PicStoresUSA", "StoresUSA.txt", "IkeaToolStripMenuItem", "ikea", "ikea")>
    Public Sub EveryMenuChoiceIsSavedAndLaunchedByTheIcon(icon As String, file As String, item As String, tag As String, site As String)
        App.Run(Sub()
                    Dim main = Usa()
                    Dim pic = Find(Of PictureBox)(main, icon)
                    App.MouseUp(pic, MouseButtons.Right)
                    ' A right click on the icon opens its menu, and a right click on the item
                    ' makes the choice. The same Tag then appears on the icon and in the file.
                    App.MouseUp(Find(Of ToolStripItem)(main, item), MouseButtons.Right)
                    Assert.Equal(tag, pic.Tag)
                    Assert.Equal(tag, App.Read(file))
                    App.MouseUp(pic)
                    Assert.True(App.WaitFor(Function() main.Top < 0))
                    ' The last phrase spoken is the site in spoken form, for example "c n n" for
                    ' the cnn tag.
                    Assert.Equal(site, App.Spoken().Last())
                End Sub)
    End Sub

    ''' <summary>An empty choice ("nobank", "nonews", "nostores") or an unknown Tag only speaks the hint.</summary>
    <Theory>
    <InlineData("PicBanksUSA", "BankUSA.txt", "nobank", "right click for banking")>
    <InlineData("PicNewsUSA", "NewsUSA.txt", "nonews", "right click for news")>
    <InlineData("PicStoresUSA", "StoresUSA.txt", "Walmart", "right click for stores")>
    Public Sub NoOrUnknownChoiceSpeaksTheHint(icon As String, file As String, saved As String, hint As String)
        App.Run(Sub()
                    ' The seeded value is either a "no" choice or, for stores, "Walmart". Its
                    ' capital letter does not match the lowercase tag "walmart", so no case
                    ' matches and the icon falls back to the hint.
                    Dim main = Usa(file, saved)
                    App.MouseUp(Find(Of PictureBox)(main, icon))
                    Assert.True(App.Said(hint))
                    ' Nothing was launched, so the form stays on screen.
                    Assert.True(main.Top > 0)
                End Sub)
    End Sub
End Class
