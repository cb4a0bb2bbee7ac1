' Part of the main form's code: it handles the web search buttons, the sound cues, program exit,
' the video window and the rows of site icons for each country. The search routines read the
' trimmed TextBox, open a Google or YouTube page in the default browser, announce it through speak
' and then call HideMe. Each country's Yes routine plays that country's sound, calls ShowMe and
' sets lblCountry. It then moves each icon to CountryTop and shows it, pausing with Sleep(delay)
' and pumping messages between icons; the matching No routine hides the same controls. Most
' routines begin with On Error Resume Next, so a failing step is skipped and the rest still run.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Browser stuff"

    ''' <summary>
    ''' Writes the trimmed text back into TextBox so the box and the spoken phrase match.
    ''' Process.Start with a URL hands it to the shell's default browser. If the launch fails, On
    ''' Error Resume Next skips it and the speech and HideMe still run.
    ''' </summary>
    Private Sub Google()
        On Error Resume Next

        TextBox.Text = Trim(TextBox.Text)
        If Trim(TextBox.Text) = "" Then
            ' Empty input opens the search page with no query and speaks "google" instead of
            ' reading back an empty phrase.
            System.Diagnostics.Process.Start("http://google.com/search?q=")
            speak("google")
        Else
            ' Uri.EscapeDataString percent-encodes the query so spaces, ampersands and other
            ' reserved characters cannot break the URL; for example, "cats & dogs" becomes
            ' "cats%20%26%20dogs".
            System.Diagnostics.Process.Start("http://www.google.com/search?hl=en&q=" & Uri.EscapeDataString(TextBox.Text) & "&aq=f&oq=")
            speak("searching, " & TextBox.Text)
        End If
        HideMe()
    End Sub
    Private Sub btnGoogle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoogle.Click
        Call Google()
    End Sub

    ''' <summary>
    ''' Same flow as Google but against YouTube's pages. Empty input opens the bare search page and
    ''' says "you tube"; otherwise the escaped query goes into the results URL.
    ''' </summary>
    Private Sub youtube()
        On Error Resume Next

        TextBox.Text = Trim(TextBox.Text)
        If Trim(TextBox.Text) = "" Then
            System.Diagnostics.Process.Start("http://youtube.com/search?q=")
            speak("you tube")
        Else
            System.Diagnostics.Process.Start("http://www.youtube.com/results?search_type=&search_query=" & Uri.EscapeDataString(TextBox.Text) & "&aq=f")
            speak("searching, " & TextBox.Text)
        End If
        HideMe()

    End Sub
    Private Sub btnYouTube_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYouTube.Click
        Call youtube()
    End Sub

    Private Sub DownloaderInformationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DownloaderInformationToolStripMenuItem.Click
        Call DownloaderInfo()
        ContextYTD.Show()

    End Sub

    Private Sub PicToolsThings_Click(sender As System.Object, e As System.EventArgs) Handles PicToolsThings.Click
        Call contextRightShow()
    End Sub
    ''' <summary>
    ''' Pops ContextRight near the tools picture. X is the form's Left plus the picture's Left plus
    ''' a quarter of its width; Y is the form's Top plus the picture's Top plus three quarters of
    ''' its height. For Left 100, picture Left 20 and Width 42, X = 100 + 20 + 10.5 = 130.5, which
    ''' CInt rounds to even, giving 130.
    ''' </summary>
    Private Sub contextRightShow()
        ' The argument-less Show is followed at once by the positioned Show, so the menu ends up
        ' at the computed point.
        ContextRight.Show()
        ContextRight.Show(CInt(Me.Left + PicToolsThings.Left + (PicToolsThings.Width * 0.25)), CInt(Me.Top + PicToolsThings.Top + (PicToolsThings.Height * 0.75)))
    End Sub

#End Region

#Region "Exit program"

    Private Sub ToolStripExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripExit.Click
        exitProgram()
    End Sub
    ''' <summary>
    ''' The sound and speech are stopped first so the goodbye is not talked over. Notes and Tools
    ''' are closed before Me, so neither window is left open once the main form closes.
    ''' </summary>
    Sub exitProgram()
        On Error Resume Next
        ' My.Computer.Audio plays one sound at a time, so starting this file replaces any
        ' background sound still playing.
        playNoSound()
        StopSpeaking()
        speak("goodbye, " & UserName)
        TextBox.Text = "Goodbye"
        ' Together the two Sleep calls hold the form open for 2000 plus 500, 2500 in total, with
        ' "Goodbye" in the box before any window closes.
        Sleep(2000)
        Sleep(500)
        Notes.Close()
        Tools.Close()
        Me.Close()
    End Sub

#End Region

#Region "Play sounds"

    ''' <summary>
    ''' Each routine in this region plays one .wav in Background mode, so the call returns at once
    ''' and the form keeps responding while the sound plays. The name is relative, so the file is
    ''' looked up in the process's current directory. A missing or unreadable file raises an error
    ''' that On Error Resume Next discards, and the caller carries on silently.
    ''' </summary>
    Sub playNoSound()
        On Error Resume Next
        My.Computer.Audio.Play("nosound.wav", AudioPlayMode.Background)
    End Sub
    Sub playMicBeep1()
        On Error Resume Next
        My.Computer.Audio.Play("micbeep1.wav", AudioPlayMode.Background)
    End Sub
    Sub playFanfare()
        On Error Resume Next
        My.Computer.Audio.Play("fanfare.wav", AudioPlayMode.Background)
    End Sub
    Sub playRocket()
        On Error Resume Next
        My.Computer.Audio.Play("rocket6.wav", AudioPlayMode.Background)
    End Sub
    Sub playTypewriter()
        On Error Resume Next
        My.Computer.Audio.Play("typewriter6.wav", AudioPlayMode.Background)
    End Sub
    Sub playclick()
        On Error Resume Next
        My.Computer.Audio.Play("clickpcm.wav", AudioPlayMode.Background)
    End Sub
    Sub playUSA()
        On Error Resume Next
        My.Computer.Audio.Play("usa.wav", AudioPlayMode.Background)
    End Sub
    Sub playAntarctica()
        On Error Resume Next
        My.Computer.Audio.Play("antarctica.wav", AudioPlayMode.Background)
    End Sub
    Sub playAustralia()
        On Error Resume Next
        My.Computer.Audio.Play("Australia.wav", AudioPlayMode.Background)
    End Sub
    Sub playBrazil()
        On Error Resume Next
        My.Computer.Audio.Play("Brazil.wav", AudioPlayMode.Background)
    End Sub
    Sub playCanada()
        On Error Resume Next
        My.Computer.Audio.Play("Canada.wav", AudioPlayMode.Background)
    End Sub
    Sub playChina()
        On Error Resume Next
        My.Computer.Audio.Play("China.wav", AudioPlayMode.Background)
    End Sub
    Sub playJapan()
        On Error Resume Next
        ' The file here is Japanese.wav, not named after the country like the others, so a renamed
        ' sound file must be matched in this string.
        My.Computer.Audio.Play("Japanese.wav", AudioPlayMode.Background)
    End Sub
    Sub playIndia()
        On Error Resume Next
        My.Computer.Audio.Play("India.wav", AudioPlayMode.Background)
    End Sub
    Sub playGermany()
        On Error Resume Next
        My.Computer.Audio.Play("Germany.wav", AudioPlayMode.Background)
    End Sub
    Sub playGreatBritain()
        On Error Resume Next
        My.Computer.Audio.Play("GreatBritain.wav", AudioPlayMode.Background)
    End Sub
    Sub playFrance()
        On Error Resume Next
        My.Computer.Audio.Play("France.wav", AudioPlayMode.Background)
    End Sub
    Sub playItaly()
        On Error Resume Next
        My.Computer.Audio.Play("Italy.wav", AudioPlayMode.Background)
    End Sub
    Sub playNigeria()
        On Error Resume Next
        My.Computer.Audio.Play("Nigeria.wav", AudioPlayMode.Background)
    End Sub
    Sub playNetherlands()
        On Error Resume Next
        My.Computer.Audio.Play("Netherlands.wav", AudioPlayMode.Background)
    End Sub
    Sub playRussia()
        On Error Resume Next
        My.Computer.Audio.Play("Russia.wav", AudioPlayMode.Background)
    End Sub
    Sub playmexico()
        On Error Resume Next
        My.Computer.Audio.Play("mexico.wav", AudioPlayMode.Background)
    End Sub
    Sub playspain()
        On Error Resume Next
        My.Computer.Audio.Play("spain.wav", AudioPlayMode.Background)
    End Sub

#End Region

#Region "Play videos"
    Private Sub ToolStripMenuItemShowVideos_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItemShowVideos.Click
        Call showVideos()
    End Sub

    ''' <summary>
    ''' Before showing Videos, a window sitting above the screen's top edge is pulled down; for
    ''' example, a Top of -30 becomes 0.
    ''' </summary>
    Private Sub showVideos()
        If Videos.Top < 0 Then Videos.Top = 0
        Videos.Show()
        Call QuietBoth()
        ' cnt81 works as a once-only flag. The first call finds it not equal to 81, sets it and
        ' speaks the welcome; later calls skip the speech for as long as cnt81 stays 81.
        If cnt81 <> 81 Then
            cnt81 = 81
            speak("Welcome to the go world, video theatre. Be sure to view the video named, show, hide.")
        End If
        HideMe()
    End Sub

#End Region

#Region "Main Form Event"

    ''' <summary>
    ''' When the mouse enters, TextBox takes focus and Select(0, 0) puts the caret at the start with
    ''' nothing selected. Setting TopMost keeps the form above other windows.
    ''' </summary>
    Private Sub Main_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        TextBox.Focus()
        TextBox.Select(0, 0)
        TopMost = True
    End Sub

#End Region

#Region " World tabbed categories "

    ''' <summary>
    ''' Plays the fanfare, then lets pending messages run so the form repaints before ShowMe. It
    ''' labels the row "World" and hands over to RotateEarth instead of revealing an icon row.
    ''' </summary>
    Private Sub WorldYes()
        On Error Resume Next
        Call playFanfare()
        Application.DoEvents()
        Call ShowMe()
        lblCountry.Text = "World"
        Call RotateEarth()
    End Sub

#End Region

#Region " USA tabbed categories "

    ''' <summary>
    ''' Builds the USA row. Each control is moved to CountryTop, shown, and then followed by
    ''' Sleep(delay) and DoEvents, so the icons appear one after another. Without DoEvents the form
    ''' would not repaint between sleeps, and every icon would appear together at the end. The row
    ''' has 13 waits, so a delay of 20 adds up to 260.
    ''' </summary>
    Private Sub USAYes()
        On Error Resume Next
        Call playUSA()
        Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "USA"

        ' Top is set before Visible so the control never flashes at its previous position.
        PicBanksUSA.Top = CountryTop
        PicBanksUSA.Visible = True

        ' The picture's Tag picks the logo and tooltip for the bank slot. Tag is an Object
        ' compared with strings, so any value other than the five listed, including no tag at all,
        ' falls to Case Else with the generic image and an empty tooltip.
        Select Case PicBanksUSA.Tag
            Case "boa"
                PicBanksUSA.Image = My.Resources.boaUSA        'Bank of America logo
                Me.ToolTip1.SetToolTip(PicBanksUSA, "Bank of America")
            Case "chase"
                PicBanksUSA.Image = My.Resources.chase32        'JP Morgan Chase logo
                Me.ToolTip1.SetToolTip(PicBanksUSA, "Chase")
            Case "citigroup"
                PicBanksUSA.Image = My.Resources.citi32        'Citigroup logo
                Me.ToolTip1.SetToolTip(PicBanksUSA, "Citi Bank")
            Case "forbes"
                PicBanksUSA.Image = My.Resources.forbes32        'Forbes logo
                Me.ToolTip1.SetToolTip(PicBanksUSA, "Forbes")
            Case "wellsfargo"
                PicBanksUSA.Image = My.Resources.wellsfargo32        'Wells Fargo logo
                Me.ToolTip1.SetToolTip(PicBanksUSA, "Wells Fargo")
            Case Else
                PicBanksUSA.Image = My.Resources.bank32        'Bank logo
                Me.ToolTip1.SetToolTip(PicBanksUSA, "")
        End Select

        Call Sleep(delay) : Application.DoEvents()


        PicNewsUSA.Top = CountryTop
        PicNewsUSA.Visible = True

        ' Same Tag lookup for the news slot, with the generic news image and an empty tooltip as
        ' the fallback.
        Select Case PicNewsUSA.Tag
            Case "cnn"
                PicNewsUSA.Image = My.Resources.cnn32        'CNN logo
                Me.ToolTip1.SetToolTip(PicNewsUSA, "CNN")
            Case "foxnews"
                PicNewsUSA.Image = My.Resources.foxnews        'Fox News logo
                Me.ToolTip1.SetToolTip(PicNewsUSA, "Fox News")
            Case "nytimes"
                PicNewsUSA.Image = My.Resources.nyTimes32        'New York Times logo
                Me.ToolTip1.SetToolTip(PicNewsUSA, "NY Times")
            Case "huffingtonpost"
                PicNewsUSA.Image = My.Resources.huffingtonpost32        'Huffington Post logo
                Me.ToolTip1.SetToolTip(PicNewsUSA, "Huffington Post")
            Case "theguardian"
                PicNewsUSA.Image = My.Resources.theguardian32        'The Guardian logo
                Me.ToolTip1.SetToolTip(PicNewsUSA, "The Guardian")
            Case Else
                PicNewsUSA.Image = My.Resources.news32        'News logo
                Me.ToolTip1.SetToolTip(PicNewsUSA, "")
        End Select

        Call Sleep(delay) : Application.DoEvents()


        PicStoresUSA.Top = CountryTop
        PicStoresUSA.Visible = True

        ' Same Tag lookup for the stores slot, with the generic store image as the fallback.
        Select Case PicStoresUSA.Tag
            Case "bestbuy"
                PicStoresUSA.Image = My.Resources.bestbuyCA        'Best Buy logo
                Me.ToolTip1.SetToolTip(PicStoresUSA, "Best Buy")
            Case "target"
                PicStoresUSA.Image = My.Resources.target32        'Target logo
                Me.ToolTip1.SetToolTip(PicStoresUSA, "Target")
            Case "walmart"
                PicStoresUSA.Image = My.Resources.walmart32        'Walmart logo
                Me.ToolTip1.SetToolTip(PicStoresUSA, "Walmart")
            Case "homedepot"
                PicStoresUSA.Image = My.Resources.homedepot32        'Home Depot logo
                Me.ToolTip1.SetToolTip(PicStoresUSA, "Home Depot")
            Case "ikea"
                PicStoresUSA.Image = My.Resources.ikea32        'Ikea logo
                Me.ToolTip1.SetToolTip(PicStoresUSA, "Ikea")
            Case Else
                PicStoresUSA.Image = My.Resources.store32        'Store logo
                Me.ToolTip1.SetToolTip(PicStoresUSA, "")
        End Select

        Call Sleep(delay) : Application.DoEvents()

        ' The separator sits 4 above the icon row; for example, a CountryTop of 100 places it at
        ' 96.
        lblCatSeparatorUSA.Top = CountryTop - 4
        lblCatSeparatorUSA.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicCraigsListUS.Top = CountryTop
        PicCraigsListUS.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicESPNgoUS.Top = CountryTop
        PicESPNgoUS.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicgoUS.Top = CountryTop
        PicgoUS.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicIMDbUS.Top = CountryTop
        PicIMDbUS.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicImgurUS.Top = CountryTop
        PicImgurUS.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicPayPalUS.Top = CountryTop
        PicPayPalUS.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicTumblrUS.Top = CountryTop
        PicTumblrUS.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicWeatherUS.Top = CountryTop
        PicWeatherUS.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicZillow.Top = CountryTop
        PicZillow.Visible = True
        Call Sleep(delay) : Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Hides exactly the 13 controls USAYes shows, the separator included. A control added to
    ''' USAYes must also be added here, or it stays visible after this runs.
    ''' </summary>
    Private Sub USANo()
        lblCatSeparatorUSA.Visible = False
        PicBanksUSA.Visible = False
        PicNewsUSA.Visible = False
        PicStoresUSA.Visible = False

        PicCraigsListUS.Visible = False
        PicESPNgoUS.Visible = False
        PicgoUS.Visible = False
        PicIMDbUS.Visible = False
        PicImgurUS.Visible = False
        PicPayPalUS.Visible = False
        PicTumblrUS.Visible = False
        PicWeatherUS.Visible = False
        PicZillow.Visible = False
    End Sub

#End Region

#Region " Canada tabbed categories "

    ''' <summary>
    ''' Same staged reveal as USAYes for 12 icons, but with no Tag lookups: each picture keeps
    ''' whatever image it already has. With 12 waits, a delay of 20 adds up to 240.
    ''' </summary>
    Private Sub CanadaYes()
        On Error Resume Next
        Call playCanada()
        Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "Canada"

        PicAmazonCA.Top = CountryTop
        PicAmazonCA.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicBestBuyCA.Top = CountryTop
        PicBestBuyCA.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicCBCca.Top = CountryTop
        PicCBCca.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicCraigsListCA.Top = CountryTop
        PicCraigsListCA.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicDiplyCA.Top = CountryTop
        PicDiplyCA.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicEbayCA.Top = CountryTop
        PicEbayCA.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicGoogleCa.Top = CountryTop
        PicGoogleCa.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicGfycatCA.Top = CountryTop
        PicGfycatCA.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicKijijiCA.Top = CountryTop
        PicKijijiCA.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicRoyalBankCA.Top = CountryTop
        PicRoyalBankCA.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicTDca.Top = CountryTop
        PicTDca.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicWeatherNetCA.Top = CountryTop
        PicWeatherNetCA.Visible = True
        Call Sleep(delay) : Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Hides the same 12 controls CanadaYes shows; the two lists must be kept in step.
    ''' </summary>
    Private Sub CanadaNo()
        PicAmazonCA.Visible = False
        PicBestBuyCA.Visible = False
        PicCBCca.Visible = False
        PicCraigsListCA.Visible = False
        PicDiplyCA.Visible = False
        PicEbayCA.Visible = False
        PicGoogleCa.Visible = False
        PicGfycatCA.Visible = False
        PicKijijiCA.Visible = False
        PicRoyalBankCA.Visible = False
        PicTDca.Visible = False
        PicWeatherNetCA.Visible = False
    End Sub

#End Region

#Region " Netherlands tabbed categories "

    ''' <summary>
    ''' Same staged reveal for the Netherlands row: sound, ShowMe, label, then 12 icons, each
    ''' followed by Sleep(delay) and DoEvents.
    ''' </summary>
    Private Sub NetherlandsYes()
        On Error Resume Next
        Call playNetherlands()
        Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "Netherlands"

        PicAbnamro.Top = CountryTop
        PicAbnamro.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicAd.Top = CountryTop
        PicAd.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicBol.Top = CountryTop
        PicBol.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicDiply.Top = CountryTop
        PicDiply.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicGoogleNL.Top = CountryTop
        PicGoogleNL.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicIng.Top = CountryTop
        PicIng.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicMarktplaats.Top = CountryTop
        PicMarktplaats.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicNos.Top = CountryTop
        PicNos.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicNu.Top = CountryTop
        PicNu.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicOffice.Top = CountryTop
        PicOffice.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicRabobank.Top = CountryTop
        PicRabobank.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicTelegraaf.Top = CountryTop
        PicTelegraaf.Visible = True
        Call Sleep(delay) : Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Hides the same 12 controls NetherlandsYes shows; a control added there belongs here too.
    ''' </summary>
    Private Sub NetherlandsNo()
        PicAbnamro.Visible = False
        PicAd.Visible = False
        PicBol.Visible = False
        PicDiply.Visible = False
        PicGoogleNL.Visible = False
        PicIng.Visible = False
        PicMarktplaats.Visible = False
        PicNos.Visible = False
        PicNu.Visible = False
        PicOffice.Visible = False
        PicRabobank.Visible = False
        PicTelegraaf.Visible = False
    End Sub

#End Region

#Region " Nigeria tabbed categories "

    ''' <summary>
    ''' Same staged reveal for the Nigeria row: sound, ShowMe, label, then 12 icons placed at
    ''' CountryTop one at a time.
    ''' </summary>
    Private Sub NigeriaYes()
        On Error Resume Next
        Call playNigeria()
        Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "Nigeria"


        PicBlogspotNG.Top = CountryTop
        PicBlogspotNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicBloggerNG.Top = CountryTop
        PicBloggerNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicGoalNG.Top = CountryTop
        PicGoalNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicGoogleNG.Top = CountryTop
        PicGoogleNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicGtbankNG.Top = CountryTop
        PicGtbankNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicJumiaNG.Top = CountryTop
        PicJumiaNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicKongaNG.Top = CountryTop
        PicKongaNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicLindaikejisblogNG.Top = CountryTop
        PicLindaikejisblogNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicNaijNG.Top = CountryTop
        PicNaijNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicNairaland.Top = CountryTop
        PicNairaland.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicPunchngNG.Top = CountryTop
        PicPunchngNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

        PicVanguardngrNG.Top = CountryTop
        PicVanguardngrNG.Visible = True
        Call Sleep(delay) : Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Hides the same 12 controls NigeriaYes shows; a control added there belongs here too.
    ''' </summary>
    Private Sub NigeriaNo()

        PicBlogspotNG.Visible = False
        PicBloggerNG.Visible = False
        PicGoalNG.Visible = False
        PicGoogleNG.Visible = False
        PicGtbankNG.Visible = False
        PicJumiaNG.Visible = False
        PicKongaNG.Visible = False
        PicLindaikejisblogNG.Visible = False
        PicNaijNG.Visible = False
        PicNairaland.Visible = False
        PicPunchngNG.Visible = False
        PicVanguardngrNG.Visible = False

    End Sub

#End Region

End Class
