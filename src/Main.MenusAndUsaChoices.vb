' Routes clicks on the main form's pictures, context menus and tool strip items to small routines
' that open web pages, speak short hints, start or stop listening, change the machine's power
' state and manage three preferred-site slots. Most launcher routines here share one sequence:
' Process.Start on a site string, speak the site's name, then HideMe, all under On Error Resume
' Next so that a failed launch still speaks and hides. The bank, news and store pictures keep the
' chosen site in their Tag. Right-clicking a menu entry sets that Tag, the picture's image and its
' tooltip, and passes the tag to WriteMe; a later left click on the picture dispatches on the Tag.
' The help entries speak a hint and then show a menu, and the two timers each undo one action and
' then disable themselves.
Imports System.Speech.Synthesis
Imports System.Windows

Partial Public Class Main
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' A left release calls Reserved, and the ten PicOpen handlers for the 1 and 2 pictures are
  ''' identical apart from the control they handle. On Error Resume Next drops any error raised
  ''' inside Reserved, and the handler simply returns.
  ''' </summary>
  Private Sub PicOpen1IT_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen1IT.MouseUp
    On Error Resume Next
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Reserved()
      ' A right release matches this empty Case and ends without action. The middle button and any
      ' other button match no Case at all.
      Case Windows.Forms.MouseButtons.Right

    End Select
  End Sub

  Private Sub PicOpen2IT_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen2IT.MouseUp
    On Error Resume Next
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Reserved()
      Case Windows.Forms.MouseButtons.Right

    End Select
  End Sub

  Private Sub PicOpen1RU_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen1RU.MouseUp
    On Error Resume Next
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Reserved()
      Case Windows.Forms.MouseButtons.Right

    End Select
  End Sub

  Private Sub PicOpen2RU_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen2RU.MouseUp
    On Error Resume Next
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Reserved()
      Case Windows.Forms.MouseButtons.Right

    End Select
  End Sub

  Private Sub PicOpen1ES_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen1ES.MouseUp
    On Error Resume Next
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Reserved()
      Case Windows.Forms.MouseButtons.Right

    End Select
  End Sub

  Private Sub PicOpen2ES_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen2ES.MouseUp
    On Error Resume Next
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Reserved()
      Case Windows.Forms.MouseButtons.Right

    End Select
  End Sub

  Private Sub PicOpen1BR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen1BR.MouseUp
    On Error Resume Next
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Reserved()
      Case Windows.Forms.MouseButtons.Right

    End Select
  End Sub

  Private Sub PicOpen2BR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen2BR.MouseUp
    On Error Resume Next
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Reserved()
      Case Windows.Forms.MouseButtons.Right

    End Select
  End Sub

  Private Sub PicOpen1MX_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen1MX.MouseUp
    On Error Resume Next
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Reserved()
      Case Windows.Forms.MouseButtons.Right

    End Select
  End Sub

  Private Sub PicOpen2MX_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen2MX.MouseUp
    On Error Resume Next
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Reserved()
      Case Windows.Forms.MouseButtons.Right

    End Select
  End Sub

  ''' <summary>
  ''' This handler sets no On Error, so how a failure is handled is left to exitProgram itself.
  ''' </summary>
  Private Sub contextExitProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextExitProgram.Click
    exitProgram()
  End Sub

  ''' <summary>
  ''' Speaks a usage hint and then calls ContextSpeech.Show with no position argument. The other
  ''' ContextSpeech help entries in this file use the same speak-then-show pair, and only the hint
  ''' text differs between them.
  ''' </summary>
  Private Sub contextMyNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextMyNotes.Click
    speak("when you say, my notes, the my notes window will open")
    ContextSpeech.Show()
  End Sub

  Private Sub contextForBestResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextForBestResults.Click
    speak("for best results, speak clearly and distinctly into the microphone, with your mouth about 3 to 5 inches from the mike.  all commands are 2 words, it is better to pause about 1 half second between words. for example say, launch, amazon, not launch amazon")
    ContextSpeech.Show()
  End Sub

  Private Sub contextBeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextBeep.Click
    speak("when you click the microphone, the listen process begins and will last for 5 seconds. if you do not speak within 5 seconds, the listen process will stop, and you will hear a beep")
    ContextSpeech.Show()
  End Sub

  ''' <summary>
  ''' Each country entry only forwards to its GO routine, so the menu and any other caller of that
  ''' routine behave the same. These handlers keep no state and trap no errors.
  ''' </summary>
  Private Sub ToolStripGOchina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGOchina.Click
    GOchina()
  End Sub

  Private Sub ToolStripIndia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripIndia.Click
    GOindia()
  End Sub

  Private Sub ToolStripGOjapan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGOjapan.Click
    GOjapan()
  End Sub

  Private Sub ToolStripGOrussia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGOrussia.Click
    GOrussia()
  End Sub

  Private Sub ToolStripAustralia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAustralia.Click
    GoAustralia()
  End Sub

  Private Sub ToolStripGOfrance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGOfrance.Click
    GOfrance()
  End Sub

  Private Sub ToolStripGOgermany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGOgermany.Click
    GOgermany()
  End Sub

  Private Sub ToolStripGoGreatBritain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGoGreatBritain.Click
    GoGreatBritain()
  End Sub

  Private Sub ToolStripGOitaly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGOitaly.Click
    GOitaly()
  End Sub

  Private Sub ToolStripGoNetherlands_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGoNetherlands.Click
    GoNetherlands()
  End Sub

  Private Sub ToolStripGOspain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGOspain.Click
    GOspain()
  End Sub

  Private Sub ToolStripGoCanada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGoCanada.Click
    GoCanada()
  End Sub

  Private Sub ToolStripMexico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMexico.Click
    GOMexico()
  End Sub

  Private Sub ToolStripGOusa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGOusa.Click
    GOusa()
  End Sub

  Private Sub ToolStripBrazil_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBrazil.Click
    GObrazil()
  End Sub

  ''' <summary>
  ''' These two entries sit on a context menu rather than the tool strip, but they forward to their
  ''' routines in the same way.
  ''' </summary>
  Private Sub contextAntarctica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextAntarctica.Click
    GoAntarctica()
  End Sub

  Private Sub contextNigeria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextNigeria.Click
    GONigeria()
  End Sub

  ''' <summary>
  ''' Each picture in this group forwards to the matching launcher routine below, so a click and any
  ''' other caller of that routine share one behavior.
  ''' </summary>
  Private Sub PicBlogspotNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBlogspotNG.Click
    Blogspot()
  End Sub

  Private Sub PicBloggerNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBloggerNG.Click
    Blogger()
  End Sub

  Private Sub PicGoalNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGoalNG.Click
    Goal()
  End Sub

  Private Sub PicGoogleNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGoogleNG.Click
    GoogleNigeria()
  End Sub

  Private Sub PicGtbankNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGtbankNG.Click
    Gtbank()
  End Sub

  Private Sub PicJumiaNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicJumiaNG.Click
    Jumia()
  End Sub

  Private Sub PicKongaNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicKongaNG.Click
    Konga()
  End Sub

  Private Sub PicLindaikejisblogNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicLindaikejisblogNG.Click
    Lindaikejisblog()
  End Sub

  Private Sub PicNaijNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicNaijNG.Click
    Naij()
  End Sub

  Private Sub PicNairaland_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicNairaland.Click
    Nairaland()
  End Sub

  Private Sub PicPunchngNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicPunchngNG.Click
    Punchng()
  End Sub

  Private Sub PicVanguardngrNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicVanguardngrNG.Click
    Vanguardngr()
  End Sub

  ''' <summary>
  ''' Opens the site, announces it, then hides the form. Because On Error Resume Next is set, an
  ''' exception from Process.Start (for example when the string cannot be opened) skips on to speak.
  ''' The user then still hears the name and the form still hides, even though nothing opened.
  ''' </summary>
  Private Sub Blogspot()
    On Error Resume Next
    ' The string has no scheme, so Process.Start hands it to the shell exactly as given, and the
    ' shell decides how to open it.
    Process.Start("www.Blogspot.com.ng")
    speak("Blogspot")
    ' In every launcher defined in this file, HideMe runs last, after Process.Start has returned
    ' and speak has been called.
    HideMe()
  End Sub

  Private Sub Blogger()
    On Error Resume Next
    Process.Start("www.Blogger.com ")
    speak("Blogger")
    HideMe()
  End Sub

  Private Sub Goal()
    On Error Resume Next
    Process.Start("www.Goal.com")
    speak("Goal")
    HideMe()
  End Sub

  ''' <summary>
  ''' The spoken text is a separate literal from the site string, so changing one does not change
  ''' the other.
  ''' </summary>
  Private Sub GoogleNigeria()
    On Error Resume Next
    Process.Start("www.Google.com.ng")
    speak("google, nigeria")
    HideMe()
  End Sub

  Private Sub Gtbank()
    On Error Resume Next
    Process.Start("www.Gtbank.com")
    speak("GT bank")
    HideMe()
  End Sub

  Private Sub Jumia()
    On Error Resume Next
    Process.Start("www.Jumia.com.ng")
    speak("Jumia")
    HideMe()
  End Sub

  Private Sub Konga()
    On Error Resume Next
    Process.Start("www.Konga.com")
    speak("Konga")
    HideMe()
  End Sub

  Private Sub Lindaikejisblog()
    On Error Resume Next
    Process.Start("www.Lindaikejisblog.com")
    speak("Linda ikejis blog")
    HideMe()
  End Sub

  Private Sub Nairaland()
    On Error Resume Next
    Process.Start("www.Nairaland.com")
    speak("Nairaland")
    HideMe()
  End Sub

  Private Sub Naij()
    On Error Resume Next
    Process.Start("www.Naij.com")
    speak("Naij")
    HideMe()
  End Sub

  Private Sub Punchng()
    On Error Resume Next
    Process.Start("www.Punchng.com")
    speak("Punch")
    HideMe()
  End Sub

  Private Sub Vanguardngr()
    On Error Resume Next
    Process.Start("www.Vanguardngr.com")
    speak("Vanguard")
    HideMe()
  End Sub


  ''' <summary>
  ''' The Antarctica pictures forward one-to-one to the launchers in the Antarctica region, and none
  ''' of these handlers keeps state.
  ''' </summary>
  Private Sub Picantarcticawebcams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picantarcticawebcams.Click
    antWebcams()
  End Sub

  Private Sub Picantarcticanimation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picantarcticanimation.Click
    antanimation()
  End Sub

  Private Sub Picarmadaproject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picarmadaproject.Click
    armadaproject()
  End Sub

  Private Sub Picbas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picbas.Click
    Bas()
  End Sub

  Private Sub Picbpcrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picbpcrc.Click
    bpcrc()
  End Sub

  Private Sub Picclassroomantarctica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picclassroomantarctica.Click
    classroomant()
  End Sub

  Private Sub Piccoolantarctica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Piccoolantarctica.Click
    coolAnt()
  End Sub

  Private Sub Picdiscoveringantarctica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picdiscoveringantarctica.Click
    discoveringant()
  End Sub

  Private Sub Picmartingrund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picmartingrund.Click
    martingrund()
  End Sub

  Private Sub Picphotolibrary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picphotolibrary.Click
    photolibrary()
  End Sub

  Private Sub Picsouthpole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picsouthpole.Click
    southpole()
  End Sub

  Private Sub PicspriCamKids_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicspriCamKids.Click
    spricamkids()
  End Sub

  Private Sub lblDetected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub

#Region " Antarctica"
  ''' <summary>
  ''' Every launcher in this region keeps the Process.Start, speak, HideMe order. Only the site
  ''' string and the spoken name change between them, and the spoken name need not match the routine
  ''' name.
  ''' </summary>
  Private Sub antWebcams()
    On Error Resume Next
    Process.Start("www.antarctica.gov.au/webcams")
    speak("antarctic webcams")
    HideMe()
  End Sub

  Private Sub antanimation()
    On Error Resume Next
    Process.Start("www.antarcticanimation.com")
    speak("antarctica animationm")
    HideMe()
  End Sub


  Private Sub armadaproject()
    On Error Resume Next
    Process.Start("www.armadaproject.org")
    speak("armada project")
    HideMe()
  End Sub

  Private Sub Bas()
    On Error Resume Next
    Process.Start("www.bas.ac.uk")
    speak("british antartic survey")
    HideMe()
  End Sub

  Private Sub bpcrc()
    On Error Resume Next
    Process.Start("www.bpcrc.osu.edu/")
    speak("Byrd Polar and Climate Research Center")
    HideMe()
  End Sub

  Private Sub classroomant()
    On Error Resume Next
    Process.Start("www.classroom.antarctica.gov.au/")
    speak("classroom antarctica")
    HideMe()
  End Sub

  Private Sub coolAnt()
    On Error Resume Next
    Process.Start("www.coolantarctica.com")
    speak("cool antarctica")
    HideMe()
  End Sub

  Private Sub discoveringant()
    On Error Resume Next
    Process.Start("www.discoveringantarctica.org.uk")
    speak("discovering antarctica")
    HideMe()
  End Sub

  Private Sub martingrund()
    On Error Resume Next
    Process.Start("www.penguinpages.example/pinguine/")
    speak("penguin pages")
    HideMe()
  End Sub

  Private Sub photolibrary()
    On Error Resume Next
    ' Unlike the other launchers here, this string carries a scheme and a fragment, so the shell
    ' receives a full address rather than a string that begins with the host.
    Process.Start("http://photolibrary.usap.gov/#1-1")
    speak("photo library")
    HideMe()
  End Sub

  Private Sub southpole()
    On Error Resume Next
    Process.Start("www.south-pole.com")
    speak("south pole")
    HideMe()
  End Sub

  Private Sub spricamkids()
    On Error Resume Next
    Process.Start("www.spri.cam.ac.uk/resources/kids/")
    speak("SPRI kids pages")
    HideMe()
  End Sub
#End Region

  ''' <summary>
  ''' On a left release the form is shown, and on a right release the notes window is prepared and
  ''' shown. A middle release starts a listen session.
  ''' </summary>
  Private Sub lblBottom_Mouseup(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblBottom.MouseUp
    ' Any cursor other than Hand, including the default, makes the release do nothing whichever
    ' button was used, so whatever sets this cursor decides when the label is clickable.
    If lblBottom.Cursor <> Cursors.Hand Then : Exit Sub
    End If
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        ' DoEvents drains pending window messages before ShowMe runs, so those messages are
        ' handled before the form changes.
        Application.DoEvents()
        ShowMe()

      Case Windows.Forms.MouseButtons.Right
        ' Notes.UpperRight is called before ShowMyNotes, so whatever it sets on Notes is already
        ' in place when the notes window is shown.
        Notes.UpperRight()
        ShowMyNotes()

      Case Windows.Forms.MouseButtons.Middle
        ' The middle button starts a listen session, which ListenTimer ends.
        ListenOn()

    End Select
  End Sub

  ''' <summary>
  ''' Ends the listen session started by ListenOn: it stops listening, plays the beep, then disables
  ''' the timer. Disabling the timer makes each session end on exactly one tick; without it,
  ''' ListenOff and the beep would repeat on every interval.
  ''' </summary>
  Private Sub ListenTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListenTimer.Tick
    ListenOff()
    playMicBeep1()
    ListenTimer.Enabled = False
  End Sub

  ''' <summary>
  ''' Blanks TextBox once and then disables itself, so text stays visible for one timer interval
  ''' after the timer is enabled. For example, with a 3000 ms interval, text set at 0 s is cleared
  ''' at about 3 s.
  ''' </summary>
  Private Sub ClearTextTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearTextTimer.Tick
    TextBox.Text = ""
    ClearTextTimer.Enabled = False
  End Sub

#Region " Computer Control"
  ''' <summary>
  ''' Both this handler and restart set On Error Resume Next, so an error inside restart is dropped
  ''' within restart itself.
  ''' </summary>
  Private Sub ComputerRestart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RestartToolStripMenuItem.Click
    On Error Resume Next
    restart()
  End Sub

  ''' <summary>
  ''' This handler has no trap, but shutdown sets its own On Error Resume Next, so errors inside it
  ''' still do not escape.
  ''' </summary>
  Private Sub ComputerShutDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShutdownToolStripMenuItem.Click
    shutdown()
  End Sub

  Private Sub ComputerSleep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SleepToolStripMenuItem.Click
    On Error Resume Next
    sleepLullaby()
  End Sub

  ''' <summary>
  ''' Puts the machine to sleep after a short sound. Speech is stopped and the form hidden first,
  ''' then QuietBoth runs. After that the sound starts and the UI thread is held for four seconds
  ''' before the suspend request, which comes last.
  ''' </summary>
  Private Sub sleepLullaby()
    On Error Resume Next
    StopSpeaking()
    HideMe()
    QuietBoth()
    ' Background mode returns at once while the sound plays. The relative path is resolved against
    ' the process's current directory, and a missing file raises an error that On Error Resume
    ' Next skips.
    My.Computer.Audio.Play("Lullaby.wav", AudioPlayMode.Background)
    Application.DoEvents()
    ' Blocks the UI thread for 4000 ms, so the form neither repaints nor responds during that
    ' time, and the sound gets four seconds to play before suspend. The DoEvents just before this
    ' line flushes pending messages so the hidden state is applied first.
    System.Threading.Thread.Sleep(4000)
    ' Requests Suspend rather than Hibernate. The first True forces suspension without asking
    ' running applications, and the second True disables wake events.
    Application.SetSuspendState(PowerState.Suspend, True, True)
  End Sub

  ''' <summary>
  ''' Hides and quiets the program, flushes messages, waits 200 ms, then starts the Windows shutdown
  ''' command. Process.Start returns once the command is launched, and the short wait lets the hide
  ''' take effect before the command runs.
  ''' </summary>
  Private Sub restart()
    On Error Resume Next
    HideMe()
    QuietBoth()
    Application.DoEvents()
    System.Threading.Thread.Sleep(200)
    ' The -r switch asks for a restart. The shutdown routine below differs from this one only in
    ' passing -s.
    Process.Start("shutdown", "-r")
  End Sub

  Private Sub shutdown()
    On Error Resume Next
    HideMe()
    QuietBoth()
    Application.DoEvents()
    System.Threading.Thread.Sleep(200)
    Process.Start("shutdown", "-s")
  End Sub
#End Region

  Private Sub MyDesktopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyDesktopToolStripMenuItem.Click
    speak("when you say, my desktop, all windows, except for the go world program windows, will be minimized to the taskbar.")
    ContextSpeech.Show()
  End Sub

  ''' <summary>
  ''' Opens the notes window directly, without the Notes.UpperRight step that a right release on
  ''' lblBottom performs first.
  ''' </summary>
  Private Sub PicMyNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicMyNotes.Click
    ShowMyNotes()
  End Sub

  Private Sub PicZillow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicZillow.Click
    Zillow()
  End Sub

  Private Sub MyMailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyMailToolStripMenuItem.Click
    speak("when you say, my, mail, your mail box will open. to configure my, mail, right click on the mail box icon")
    ContextSpeech.Show()
  End Sub

#Region " Banks-News-Stores"
  ''' <summary>
  ''' Shows ContextBanksUSA twice: first with no position, then at a screen point near the lower
  ''' left of PicBanksUSA. The point is the form's Left and Top plus the picture's Left and Top
  ''' within its container, offset by a quarter of the picture's width and 99% of its height.
  ''' Example: Me.Left=100, picture Left=20 and Width=32 give 100+20+8=128; Me.Top=50, picture
  ''' Top=10 and Height=32 give 50+10+31.68=91.68, which CInt rounds to 92.
  ''' </summary>
  Private Sub showBanks()
    ContextBanksUSA.Show()
    ContextBanksUSA.Show(CInt(Me.Left + PicBanksUSA.Left + (PicBanksUSA.Width * 0.25)), CInt(Me.Top + PicBanksUSA.Top + (PicBanksUSA.Height * 0.99)))
  End Sub

  Private Sub showNews()
    ' Uses the same placement arithmetic as showBanks, with PicNewsUSA and ContextNewsUSA.
    ContextNewsUSA.Show()
    ContextNewsUSA.Show(CInt(Me.Left + PicNewsUSA.Left + (PicNewsUSA.Width * 0.25)), CInt(Me.Top + PicNewsUSA.Top + (PicNewsUSA.Height * 0.99)))
  End Sub

  Private Sub showStores()
    ' Uses the same placement arithmetic again, with PicStoresUSA and ContextStoresUSA.
    ContextStoresUSA.Show()
    ContextStoresUSA.Show(CInt(Me.Left + PicStoresUSA.Left + (PicStoresUSA.Width * 0.25)), CInt(Me.Top + PicStoresUSA.Top + (PicStoresUSA.Height * 0.99)))
  End Sub

  ''' <summary>
  ''' Unlike the ContextSpeech help entries, these three speak the hint and then open the category's
  ''' own menu next to its picture, through showBanks, showNews or showStores.
  ''' </summary>
  Private Sub HowitworksBankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowitworksBankToolStripMenuItem.Click
    speak("right click, that's right click any bank icon to set that bank as your primary bank website. you may also left click any bank icon to launch to that bank website. ")
    showBanks()
  End Sub

  Private Sub HowitworksNewsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowitworksNewsToolStripMenuItem.Click
    speak("right click, that's right click any news icon to set that news source as your primary news website. you may also left click any news icon to launch to that news website. ")
    showNews()
  End Sub

  Private Sub HowitworksStoresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowitworksStoresToolStripMenuItem.Click
    speak("right click, that's right click any store icon to set that store as your primary store website. you may also left click any store icon to launch to that store website. ")
    showStores()
  End Sub


  ''' <summary>
  ''' A left click dispatches on the Tag stored by the bank menu items' right-click handlers. A
  ''' right click opens the bank menu beside the picture so that a new bank can be chosen.
  ''' </summary>
  Private Sub PicBanksUSA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicBanksUSA.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        ' Tag is an Object, so each Case compares it with a string literal. A tag launches a site
        ' only if it equals a label exactly, so every value that the menu items write into Tag
        ' needs a matching Case here.
        Select Case PicBanksUSA.Tag
          Case "boa" : boa()
          Case "chase" : chase()
          Case "citigroup" : Citigroup()
          Case "forbes" : Forbes()
          Case "wellsfargo" : Wellsfargo()
          ' Tags with no Case, including the "nobank" value set by NoBankUSAToolStripMenuItem,
          ' reach this branch and only speak a hint.
          Case Else : speak("right click for banking")
        End Select
      Case Windows.Forms.MouseButtons.Right
        showBanks()
    End Select
  End Sub

  ''' <summary>
  ''' A left click launches this bank once without changing the slot. A right click makes it the
  ''' slot's choice: it sets the image, Tag and tooltip, passes the tag to WriteMe and announces the
  ''' change. Tag and WriteMe receive the same string, so the value handed to WriteMe stays
  ''' identical to the one PicBanksUSA_MouseUp compares against.
  ''' </summary>
  Private Sub BankOfAmericaToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BankOfAmericaToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        boa()
      Case Windows.Forms.MouseButtons.Right
        PicBanksUSA.Image = My.Resources.boaUSA
        PicBanksUSA.Tag = "boa"
        ' Every bank entry and the clear entry pass the same file name, BankUSA.txt, so the bank
        ' slot uses one file name for every choice.
        WriteMe("BankUSA.txt", "boa")
        ToolTip1.SetToolTip(PicBanksUSA, "Bank of America")
        speak("bank of america is now your primary bank, click icon to launch.")
    End Select
  End Sub

  ''' <summary>
  ''' Uses the same left/right split as the entry above; only the image resource, tag string,
  ''' tooltip and spoken line differ.
  ''' </summary>
  Private Sub ChaseToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChaseToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        chase()
      Case Windows.Forms.MouseButtons.Right
        PicBanksUSA.Image = My.Resources.chase32
        PicBanksUSA.Tag = "chase"
        WriteMe("BankUSA.txt", "chase")
        ToolTip1.SetToolTip(PicBanksUSA, "Chase")
        speak("chase bank is now your primary bank, click icon to launch.")
    End Select
  End Sub

  Private Sub CitiToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CitiToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Me.Citigroup()
      Case Windows.Forms.MouseButtons.Right
        PicBanksUSA.Image = My.Resources.citi32
        PicBanksUSA.Tag = "citigroup"
        WriteMe("BankUSA.txt", "citigroup")
        ToolTip1.SetToolTip(PicBanksUSA, "Citi Bank")
        speak("citi  bank is now your primary bank, click icon to launch.")
    End Select
  End Sub

  Private Sub ForbesToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ForbesToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Forbes()
      Case Windows.Forms.MouseButtons.Right
        PicBanksUSA.Image = My.Resources.forbes32
        PicBanksUSA.Tag = "forbes"
        WriteMe("BankUSA.txt", "forbes")
        ToolTip1.SetToolTip(PicBanksUSA, "Forbes")
        speak("Forbes is now your primary bank, click icon to launch.")
    End Select
  End Sub

  Private Sub WellsFargoToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WellsFargoToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Wellsfargo()
      Case Windows.Forms.MouseButtons.Right
        PicBanksUSA.Image = My.Resources.wellsfargo32
        PicBanksUSA.Tag = "wellsfargo"
        WriteMe("BankUSA.txt", "wellsfargo")
        ToolTip1.SetToolTip(PicBanksUSA, "Wells Fargo")
        speak("Wells Fargo is now your primary bank, click icon to launch.")
    End Select
  End Sub

  ''' <summary>
  ''' Resets the slot to the generic bank image, writes the tag "nobank" through WriteMe and clears
  ''' the tooltip. A later left click on PicBanksUSA then matches no bank Case and only speaks the
  ''' right-click hint.
  ''' </summary>
  Private Sub noBankUSAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoBankUSAToolStripMenuItem.Click
    PicBanksUSA.Image = My.Resources.bank32
    PicBanksUSA.Tag = "nobank"
    WriteMe("BankUSA.txt", "nobank")
    ToolTip1.SetToolTip(PicBanksUSA, "")
    speak("the bank category is now empty.")
  End Sub

  ''' <summary>
  ''' Applies the same Tag dispatch as PicBanksUSA_MouseUp to the news slot. The Tag values come
  ''' from the news menu items and from the clear entry below.
  ''' </summary>
  Private Sub PicNewsUSA_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicNewsUSA.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Select Case PicNewsUSA.Tag
          Case "cnn" : CNN()
          Case "foxnews" : Foxnews()
          Case "nytimes" : nyTimes()
          Case "huffingtonpost" : HuffingtonPost()
          Case "theguardian" : TheGuardian()
          Case Else : speak("right click for news")
        End Select
      Case Windows.Forms.MouseButtons.Right
        showNews()
    End Select
  End Sub

  ''' <summary>
  ''' Left opens CNN once. Right stores "cnn" as both Tag and saved value, which must match the
  ''' Case label in PicNewsUSA_MouseUp.
  ''' </summary>
  Private Sub CNNToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CNNToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        CNN()
      Case Windows.Forms.MouseButtons.Right
        PicNewsUSA.Image = My.Resources.cnn32
        PicNewsUSA.Tag = "cnn"
        WriteMe("NewsUSA.txt", "cnn")
        ToolTip1.SetToolTip(PicNewsUSA, "CNN")
        speak("C N N")
    End Select
  End Sub

  ''' <summary>
  ''' A left click calls the launcher without touching PicNewsUSA, so launching from the menu never
  ''' changes the stored choice.
  ''' </summary>
  Private Sub FoxNewsToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FoxNewsToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Foxnews()
      Case Windows.Forms.MouseButtons.Right
        PicNewsUSA.Image = My.Resources.foxnews
        PicNewsUSA.Tag = "foxnews"
        WriteMe("NewsUSA.txt", "foxnews")
        ToolTip1.SetToolTip(PicNewsUSA, "Fox News")
        speak("Fox News")
    End Select
  End Sub

  Private Sub HuffingtonPostToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HuffingtonPostToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        HuffingtonPost()
      Case Windows.Forms.MouseButtons.Right
        PicNewsUSA.Image = My.Resources.huffingtonpost32
        PicNewsUSA.Tag = "huffingtonpost"
        WriteMe("NewsUSA.txt", "huffingtonpost")
        ToolTip1.SetToolTip(PicNewsUSA, "Huffington Post")
        speak("Huffington Post")
    End Select
  End Sub

  Private Sub TheGuardianToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TheGuardianToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Me.TheGuardian()
      Case Windows.Forms.MouseButtons.Right
        PicNewsUSA.Image = My.Resources.theguardian32
        PicNewsUSA.Tag = "theguardian"
        WriteMe("NewsUSA.txt", "theguardian")
        ToolTip1.SetToolTip(PicNewsUSA, "The Guardian")
        speak("The Guardian")
    End Select
  End Sub

  Private Sub NYtimesToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NYtimesToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        nyTimes()
      Case Windows.Forms.MouseButtons.Right
        PicNewsUSA.Image = My.Resources.nyTimes32
        PicNewsUSA.Tag = "nytimes"
        WriteMe("NewsUSA.txt", "nytimes")
        ToolTip1.SetToolTip(PicNewsUSA, "NY Times")
        speak("NY Times")
    End Select
  End Sub

  ''' <summary>
  ''' "nonews" has no Case in PicNewsUSA_MouseUp, so after this a left click on the picture only
  ''' speaks the hint. The tooltip is also cleared to an empty string.
  ''' </summary>
  Private Sub noNewsUSAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoNewsUSAToolStripMenuItem.Click
    PicNewsUSA.Image = My.Resources.news32
    PicNewsUSA.Tag = "nonews"
    WriteMe("NewsUSA.txt", "nonews")
    ToolTip1.SetToolTip(PicNewsUSA, "")
    speak("the news category is now empty.")
  End Sub

  ''' <summary>
  ''' Dispatches the store slot in the same way as the bank and news slots, and a right click opens
  ''' ContextStoresUSA through showStores.
  ''' </summary>
  Private Sub PicStoresUSA_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicStoresUSA.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Select Case PicStoresUSA.Tag
          Case "bestbuy" : bestbuy()
          Case "target" : Target()
          Case "walmart" : Walmart()
          Case "homedepot" : HomeDepot()
          Case "ikea" : Ikea()
          Case Else : speak("right click for stores")
        End Select
      Case Windows.Forms.MouseButtons.Right
        showStores()
    End Select
  End Sub

  ''' <summary>
  ''' Left opens Best Buy once. Right stores "bestbuy" as both Tag and saved value, which must
  ''' match the Case label in PicStoresUSA_MouseUp.
  ''' </summary>
  Private Sub BestBuyToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BestBuyToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        bestbuy()
      Case Windows.Forms.MouseButtons.Right
        PicStoresUSA.Image = My.Resources.bestbuyCA
        PicStoresUSA.Tag = "bestbuy"
        WriteMe("StoresUSA.txt", "bestbuy")
        ToolTip1.SetToolTip(Me.PicStoresUSA, "Best Buy")
        speak("best buy")
    End Select
  End Sub

  ''' <summary>
  ''' A right click switches the store slot to this entry in the same order as the bank and news
  ''' items: image, Tag, WriteMe with StoresUSA.txt, tooltip, then speech.
  ''' </summary>
  Private Sub TargetToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TargetToolStripMenuItem.MouseUp
    Select Case e.Button
      Case Windows.Forms.MouseButtons.Left
        Target()
      Case Windows.Forms.MouseButtons.Right
        PicStoresUSA.Image = My.Resources.target32
        PicStoresUSA.Tag = "target"
        WriteMe("StoresUSA.txt", "target")
        ToolTip1.SetToolTip(Me.PicStoresUSA, "Target")
        speak("Target")
    End Select
  End Sub

#End Region


End Class
