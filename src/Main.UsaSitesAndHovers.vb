' Opens fixed websites and user-configured custom sites when pictures and labels are clicked,
' announces each one by voice, and handles hover labels and menu colors on the main form. Most
' launch methods follow the same three steps: Process.Start hands a URL string to the shell, speak
' announces a readable name, and HideMe runs last. These methods use On Error Resume Next, so if
' the launch fails the statement is skipped and the speech and hiding still happen. Hover handlers
' use cntNN fields as once-only flags. The earth picture shows the country menu and then reads
' lblCountry.Text to choose which item to highlight.
Imports System.Speech
Imports System.Speech.Recognition
Imports System.Speech.Synthesis
Imports System.Speech.Synthesis.SynthesizerState
Imports System.Speech.Recognition.SrgsGrammar
Imports WMPLib
Imports System.Windows.Forms.Cursors
Imports System.Drawing.Imaging


Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The left Windows key's virtual-key code, for keybd_event.
    ''' </summary>
    Const VK_LWIN As Integer = 91
    ''' <summary>
    ''' Win32 call that injects one synthetic keyboard event. bVk takes a virtual-key code such as
    ''' VK_LWIN, and dwFlags chooses press or release, so a full key tap needs two calls, the second
    ''' one with the key-up flag.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses on the lblCustom9 and lblCustom10 handlers
    ''' below can attach to these labels; without WithEvents those clauses would not compile.
    ''' </summary>
    Friend WithEvents lblCustom10 As System.Windows.Forms.Label
    Friend WithEvents lblCustom9 As System.Windows.Forms.Label

    ''' <summary>
    ''' Hover highlight: MouseEnter sets enterColor and the matching MouseLeave restores leaveColor,
    ''' so the two handlers must be kept as a pair or the label keeps the highlight after the
    ''' pointer leaves.
    ''' </summary>
    Private Sub lblCustom8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCustom8.MouseEnter
        Me.lblCustom8.ForeColor = enterColor
    End Sub

    Private Sub lblCustom8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCustom8.MouseLeave
        Me.lblCustom8.ForeColor = leaveColor
    End Sub

    ''' <summary>
    ''' Opens the ninth custom site slot on a left-button release only; a right or middle click
    ''' leaves at the first Exit Sub.
    ''' </summary>
    Private Sub lblCustom9_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblCustom9.MouseUp
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        ' An empty caption or the default "web9" caption marks an unconfigured slot, so nothing is
        ' launched. The caption is lowercased and trimmed before the test, so " WEB9 " is also
        ' treated as unconfigured.
        If Trim(LCase(Me.lblCustom9.Text)) = "" Or Trim(LCase(Me.lblCustom9.Text)) = "web9" Then Exit Sub
        If MenuCustom9URL.Text = "mail.google.com" Then
            System.Diagnostics.Process.Start("https://mail.google.com")
        Else : System.Diagnostics.Process.Start("www." & MenuCustom9URL.Text)
        End If
        speak(MenuCustom9URL.Text.Replace("www.", ""))
        ' HideMe comes after the launch and the announcement. Because of On Error Resume Next, it
        ' still runs if Process.Start throws.
        HideMe()
    End Sub

    Private Sub lblCustom9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCustom9.MouseEnter
        Me.lblCustom9.ForeColor = enterColor
    End Sub

    Private Sub lblCustom9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCustom9.MouseLeave
        Me.lblCustom9.ForeColor = leaveColor
    End Sub

    ''' <summary>
    ''' Same flow as lblCustom9_MouseUp, bound to slot ten and its "web10" default caption; keep the
    ''' two handlers in step when changing either one.
    ''' </summary>
    Private Sub lblCustom10_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblCustom10.MouseUp
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If Trim(LCase(Me.lblCustom10.Text)) = "" Or Trim(LCase(Me.lblCustom10.Text)) = "web10" Then Exit Sub
        If MenuCustom10URL.Text = "mail.google.com" Then
            System.Diagnostics.Process.Start("https://mail.google.com")
        Else : System.Diagnostics.Process.Start("www." & MenuCustom10URL.Text)
        End If
        speak(MenuCustom10URL.Text.Replace("www.", ""))
        HideMe()
    End Sub

    Private Sub lblCustom10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCustom10.MouseEnter
        Me.lblCustom10.ForeColor = enterColor
    End Sub

    Private Sub lblCustom10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCustom10.MouseLeave
        Me.lblCustom10.ForeColor = leaveColor
    End Sub

    ''' <summary>
    ''' The launch logic sits in a parameterless method and PicAmazonMX_Click only forwards to it,
    ''' so it can be called without event arguments. The same split is used for the other lowercase
    ''' or plain-named helpers below.
    ''' </summary>
    Private Sub amazonMexico()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Amazon.com.mx")
        speak("amazon, mexico")
        HideMe()
    End Sub

    Private Sub PicAmazonMX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAmazonMX.Click
        amazonMexico()
    End Sub

    ''' <summary>
    ''' This handler and the other inline ones keep the launch, speak and hide steps in the handler
    ''' itself, so there is no separate method to call for their sites.
    ''' </summary>
    Private Sub PicDebateMX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDebateMX.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Debate.com.mx")
        speak("el Debate")
        HideMe()
    End Sub

    Private Sub PicEluniversalMX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicEluniversalMX.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Eluniversal.com.mx")
        speak("El universal")
        HideMe()
    End Sub

    Private Sub googleMexico()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Google.com.mx")
        speak("google, mexico")
        HideMe()

    End Sub

    ''' <summary>
    ''' Only forwards to googleMexico, which keeps the same launch, speak and hide order as the
    ''' inline handlers.
    ''' </summary>
    Private Sub PicGoogleMX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicGoogleMX.Click
        googleMexico()
    End Sub

    Private Sub PicMercadolibreMX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicMercadolibreMX.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Mercadolibre.com.mx")
        speak("Mercadolibre")
        HideMe()

    End Sub


    Private Sub PicLinioMX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicLinioMX.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Linio.com.mx")
        speak("Linio")
        HideMe()

    End Sub

    Private Sub PicReimageplusMX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReimageplusMX.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Reimageplus.com")
        speak("Re-image")
        HideMe()
    End Sub

    Private Sub PicSegundamanoMX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSegundamanoMX.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Segundamano.mx")
        speak("Segundamano")
        HideMe()
    End Sub

    Private Sub PicSopitasMX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSopitasMX.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Sopitas.com")
        speak("Sopitas")
        HideMe()
    End Sub

    Private Sub PicUnamMX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicUnamMX.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Unam.mx")
        speak("unam")
        HideMe()
    End Sub

    Private Sub PicAbrilBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAbrilBR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Abril.com.br")
        speak("Abril")
        HideMe()

    End Sub

    Private Sub PicAmericanasBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAmericanasBR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Americanas.com.br ")
        speak("Americanas")
        HideMe()
    End Sub

    Private Sub PicCaixaBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicCaixaBR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Caixa.gov.br ")
        speak("Caixa")
        HideMe()

    End Sub

    Private Sub PicFatosdesconhecidosBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicFatosdesconhecidosBR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Fatosdesconhecidos.com.br")
        ' The spoken phrase splits the host into separate words, so the synthesizer reads word
        ' boundaries that the URL itself does not have.
        speak("Fatos des conhecidos")
        HideMe()
    End Sub

    Private Sub PicGloboBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicGloboBR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Globo.com")
        speak("Globo")
        HideMe()
    End Sub

    Private Sub googleBrazil()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Google.com.br")
        speak("google, brazil")
        HideMe()
    End Sub

    Private Sub PicGoogleBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicGoogleBR.Click
        googleBrazil()
    End Sub

    Private Sub PicMercadolivreBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicMercadolivreBR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Mercadolivre.com.br")
        speak("Mercado livre")
        HideMe()
    End Sub

    Private Sub PicOlxBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicOlxBR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Olx.com.br")
        ' Letters separated by spaces make the synthesizer read each letter on its own instead of
        ' a single word.
        speak("O L X")
        HideMe()
    End Sub

    Private Sub PicReclameaquiBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicReclameaquiBR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Reclameaqui.com.br ")
        speak("reclaim akey")
        HideMe()
    End Sub

    Private Sub PicUolBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicUolBR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Uol.com.br ")
        speak("U O L")
        HideMe()
    End Sub

    ''' <summary>
    ''' Same launch, speak and hide sequence as the other helpers, but it has no Handles clause, so
    ''' it runs only when called by name; the same holds for chase, Citigroup, Forbes, Wellsfargo,
    ''' Zillow, Walmart, HomeDepot, Ikea and Target.
    ''' </summary>
    Private Sub boa()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Bankofamerica.com")
        speak("Bank of america")
        HideMe()
    End Sub


    Private Sub chase()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.chase.com")
        speak("chase bank")
        HideMe()
    End Sub

    Private Sub Citigroup()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.citigroup.com")
        speak("citi bank")
        HideMe()
    End Sub

    Private Sub Forbes()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Forbes.com")
        speak("Forbes")
        HideMe()
    End Sub

    Private Sub Wellsfargo()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Wellsfargo.com")
        speak("Wells fargo")
        HideMe()
    End Sub

    Private Sub craigslist()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.craigslist.org")
        speak("craigslist")
        HideMe()
    End Sub

    Private Sub PiccraigslistUS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicCraigsListUS.Click
        craigslist()
    End Sub

    Private Sub espn()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Espn.go.com")
        speak("ESPN")
        HideMe()
    End Sub

    Private Sub PicEspngoUS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicESPNgoUS.Click
        espn()

    End Sub

    Private Sub godisney()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Go.com")
        speak("go, disney")
        HideMe()
    End Sub

    ''' <summary>
    ''' The Handles clause names PicgoUS while the handler is named PicGoUS_Click. Visual Basic
    ''' identifiers are case-insensitive, so the binding still resolves.
    ''' </summary>
    Private Sub PicGoUS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicgoUS.Click
        godisney()
    End Sub

    Private Sub imdb()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Imdb.com")
        speak("internet movies database")
        HideMe()
    End Sub

    Private Sub PicImdbUS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicIMDbUS.Click
        imdb()
    End Sub

    Private Sub imgur()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.imgur.com")
        speak("Imgur")
        HideMe()
    End Sub

    Private Sub PicimgurUS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicImgurUS.Click
        imgur()
    End Sub

    Private Sub paypal()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Paypal.com")
        speak("Paypal")
        HideMe()
    End Sub

    Private Sub PicPaypalUS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPayPalUS.Click
        paypal()
    End Sub

    Private Sub tumblr()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.tumblr.com")
        speak("tumbler")
        HideMe()
    End Sub

    Private Sub PictumblrUS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicTumblrUS.Click
        tumblr()
    End Sub

    Private Sub Zillow()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Zillow.com")
        speak("Zillow")
        HideMe()
    End Sub

    Private Sub Walmart()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Walmart.com")
        speak("Walmart")
        HideMe()
    End Sub

    Private Sub HomeDepot()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.HomeDepot.com")
        speak("Home Depot")
        HideMe()
    End Sub

    Private Sub Ikea()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.ikea.com")
        speak("Ikea")
        HideMe()
    End Sub

    Private Sub Target()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Target.com")
        speak("Target")
        HideMe()
    End Sub

    ''' <summary>
    ''' Launch helper reached from PicInstagram_Click; the spoken phrase is split into two words.
    ''' </summary>
    Private Sub instagram()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Instagram.com")
        speak("Insta gram")
        HideMe()
    End Sub

    Private Sub PicInstagram_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicInstagram.Click
        instagram()
    End Sub


    Private Sub PicEarthRotate_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Speaks the voice-navigation instructions, then shows the ContextSpeech menu once the speak
    ''' call has returned.
    ''' </summary>
    Private Sub ToolStripGoWorlds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripGoWorlds.Click
        speak("after clicking on the microphone icon, speak the word go and the name of any of the 17 countries. for example, say, go, china, or say, go, india. you can also say, go, world.")
        Me.ContextSpeech.Show()
    End Sub

    ''' <summary>
    ''' The site counts in this spoken text are fixed strings. If the set of launchable sites
    ''' changes, this phrase has to be edited by hand to keep the numbers right.
    ''' </summary>
    Private Sub launchwebsitestoolstrip_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LaunchWebsitesToolStrip.Click
        speak("you can currently launch 35 english speaking websites. they are the 5 websites in line 1, google thru yahoo, the 12 websites in line 2, amazon thru twitter, and all 18 USA websites, banks thru zillow. just say the word launch, followed by the website name, for example, launch, facebook, or launch, zillow. ")
        Me.ContextSpeech.Show()
    End Sub

    ''' <summary>
    ''' ClearTextTimer is stopped first, and ContextCountryShow runs before selectCountry, so the
    ''' country item is selected only after that call.
    ''' </summary>
    Private Sub PicEarth_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicEarth.MouseUp
        ClearTextTimer.Enabled = False
        ContextCountryShow()
        ' Which menu item gets selected depends on the current lblCountry.Text, matched inside
        ' selectCountry.
        selectCountry()
    End Sub

    ''' <summary>
    ''' cnt79 works as a once-only flag: the first hover sets it to 79 and shows lblMyPC, and later
    ''' hovers do nothing while it stays 79. On a single-line If, both statements joined by the
    ''' colon run only when the test is true.
    ''' </summary>
    Private Sub picMyPC_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles picMyPC.MouseHover
        If cnt79 <> 79 Then cnt79 = 79 : Me.lblMyPC.Visible = True
    End Sub

    ''' <summary>
    ''' Same flag pattern with cnt80. MouseLeave hides lblDownloaders but does not reset cnt80, so
    ''' the label appears only on the first hover.
    ''' </summary>
    Private Sub picYTDownloader_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles picYTDownloader.MouseHover
        If cnt80 <> 80 Then cnt80 = 80 : Me.lblDownloaders.Visible = True
    End Sub

    Private Sub picYTDownloader_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picYTDownloader.MouseLeave
        Me.lblDownloaders.Visible = False
    End Sub

    Private Sub PicMyNotes_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicMyNotes.MouseHover
        ' Same once-only pattern with cnt86; after the first hover and leave, lblMyNotes stays
        ' hidden on later hovers.
        If cnt86 <> 86 Then cnt86 = 86 : Me.lblMyNotes.Visible = True
    End Sub
    Private Sub PicMyNotes_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicMyNotes.MouseLeave
        Me.lblMyNotes.Visible = False
    End Sub
    Private Sub PicSpeaker_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSpeaker.MouseHover

        ' cnt87 gates lblREad2Me the same way, so the label appears only on the first hover while
        ' cnt87 stays 87.
        If cnt87 <> 87 Then cnt87 = 87 : Me.lblREad2Me.Visible = True
    End Sub

    Private Sub PicSpeaker_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSpeaker.MouseLeave
        Me.lblREad2Me.Visible = False
    End Sub

    Private Sub PicMic_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicMic.MouseHover
        ' cnt88 gates lblSpeech; the leave handler below hides the label without clearing the
        ' flag.
        If cnt88 <> 88 Then cnt88 = 88 : Me.lblSpeech.Visible = True
    End Sub

    Private Sub PicMic_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicMic.MouseLeave
        Me.lblSpeech.Visible = False
    End Sub

    Private Sub PicMailBox_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicMailBox.MouseHover
        ' cnt89 gates lblMyMail the same way; only the first hover while the flag differs from 89
        ' makes the label visible.
        If cnt89 <> 89 Then cnt89 = 89 : Me.lblMyMail.Visible = True
    End Sub


    ''' <summary>
    ''' Sets the text color of slot one's URL, name and notes menu fields to black. The ten
    ''' CustomNBlack methods differ only in which slot's three fields they change.
    ''' </summary>
    Private Sub Custom1Black()
        MenuCustom1URL.ForeColor = Color.Black
        MenuCustom1Name.ForeColor = Color.Black
        MenuCustom1Notes.ForeColor = Color.Black
    End Sub

    Private Sub Custom2Black()
        MenuCustom2URL.ForeColor = Color.Black
        MenuCustom2Name.ForeColor = Color.Black
        MenuCustom2Notes.ForeColor = Color.Black
    End Sub

    Private Sub Custom3Black()
        MenuCustom3URL.ForeColor = Color.Black
        MenuCustom3Name.ForeColor = Color.Black
        MenuCustom3Notes.ForeColor = Color.Black
    End Sub

    Private Sub Custom4Black()
        MenuCustom4URL.ForeColor = Color.Black
        MenuCustom4Name.ForeColor = Color.Black
        MenuCustom4Notes.ForeColor = Color.Black
    End Sub

    Private Sub Custom5Black()
        MenuCustom5URL.ForeColor = Color.Black
        MenuCustom5Name.ForeColor = Color.Black
        MenuCustom5Notes.ForeColor = Color.Black
    End Sub

    Private Sub Custom6Black()
        MenuCustom6URL.ForeColor = Color.Black
        MenuCustom6Name.ForeColor = Color.Black
        MenuCustom6Notes.ForeColor = Color.Black
    End Sub

    Private Sub Custom7Black()
        MenuCustom7URL.ForeColor = Color.Black
        MenuCustom7Name.ForeColor = Color.Black
        MenuCustom7Notes.ForeColor = Color.Black
    End Sub

    Private Sub Custom8Black()
        MenuCustom8URL.ForeColor = Color.Black
        MenuCustom8Name.ForeColor = Color.Black
        MenuCustom8Notes.ForeColor = Color.Black
    End Sub

    Private Sub Custom9Black()
        MenuCustom9URL.ForeColor = Color.Black
        MenuCustom9Name.ForeColor = Color.Black
        MenuCustom9Notes.ForeColor = Color.Black
    End Sub

    Private Sub Custom10Black()
        MenuCustom10URL.ForeColor = Color.Black
        MenuCustom10Name.ForeColor = Color.Black
        MenuCustom10Notes.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' cnt91 counts up from 89, so the hint is spoken on the first two mouse-ups and then stops.
    ''' </summary>
    Private Sub MenuCustom1URL_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCustom1URL.MouseUp
        ' The test uses inequality, so a counter that starts above 91 never reaches 91 and the
        ' hint is spoken on every mouse-up. The colon makes both the increment and the speak call
        ' conditional.
        If cnt91 <> 91 Then cnt91 = cnt91 + 1 : speak("just enter a simple URL, for example, trucks dot com")
    End Sub

    ''' <summary>
    ''' cnt83 counts up from 81, so the hint is spoken on the first two mouse-ups and then stops.
    ''' </summary>
    Private Sub MenuCustom1Name_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCustom1Name.MouseUp
        ' Same counting rule with cnt83: the hint stops only when the counter lands exactly on 83,
        ' so a starting value above 83 keeps the hint playing on every mouse-up.
        If cnt83 <> 83 Then cnt83 = cnt83 + 1 : speak("enter a short name for this URL, for example, trucks")
    End Sub

    ''' <summary>
    ''' Highlights the country menu item that matches lblCountry.Text. Matching applies only LCase,
    ''' with no trimming, so " china" or an empty label falls to Case Else and selects the world
    ''' item. Fifteen names have their own case.
    ''' </summary>
    Private Sub selectCountry()

        ' DoEvents processes pending window messages, such as painting the menu just shown by
        ' ContextCountryShow, before the blocking pause that follows.
        Application.DoEvents()
        Select Case LCase(lblCountry.Text)

            Case "australia"
                Application.DoEvents()
                ' Sleep(500) blocks the UI thread before Select, so the form does not respond
                ' during the pause. The DoEvents just before it is what lets the menu paint first.
                Sleep(500)
                ToolStripAustralia.Select()

            Case "brazil"
                Application.DoEvents()
                Sleep(500)
                ToolStripBrazil.Select()

            Case "canada"
                Application.DoEvents()
                Sleep(500)
                ToolStripGoCanada.Select()

            Case "china"
                Application.DoEvents()
                Sleep(500)
                ToolStripGOchina.Select()

            Case "france"
                Application.DoEvents()
                Sleep(500)
                ToolStripGOfrance.Select()

            Case "germany"
                Application.DoEvents()
                Sleep(500)
                ToolStripGOgermany.Select()

            Case "great britain"
                Application.DoEvents()
                Sleep(500)
                ToolStripGoGreatBritain.Select()

            Case "india"
                Application.DoEvents()
                Sleep(500)
                ToolStripIndia.Select()

            Case "italy"
                Application.DoEvents()
                Sleep(500)
                ToolStripGOitaly.Select()

            Case "japan"
                Application.DoEvents()
                Sleep(500)
                ToolStripGOjapan.Select()

            Case "mexico"
                Application.DoEvents()
                Sleep(500)
                ToolStripMexico.Select()

            Case "netherlands"
                Application.DoEvents()
                Sleep(500)
                ToolStripGoNetherlands.Select()

            Case "russia"
                Application.DoEvents()
                Sleep(500)
                ToolStripGOrussia.Select()

            Case "spain"
                Application.DoEvents()
                Sleep(500)
                ToolStripGOspain.Select()

            Case "usa"
                Application.DoEvents()
                Sleep(500)
                ToolStripGOusa.Select()

            ' Case Else skips the extra DoEvents that each named case runs before the pause, so
            ' any unmatched text goes straight to the world item.
            Case Else
                Sleep(500)
                ToolStripGoWorld.Select()

        End Select

    End Sub

    ''' <summary>
    ''' Runs WorldKnowledge on any mouse button release. Unlike the custom-site labels, this handler
    ''' makes no e.Button test.
    ''' </summary>
    Private Sub lblCountry_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblCountry.MouseUp
        WorldKnowledge()
    End Sub

    ''' <summary>
    ''' Clicking this label stops speech through StopSpeaking.
    ''' </summary>
    Private Sub lblQuietSpeaking_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblQuietSpeaking.Click
        StopSpeaking()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler; it just speaks a fixed
    ''' message.
    ''' </summary>
    Private Sub ToolStripMenuItem73_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        speak("more countries, coming soon")
    End Sub


End Class
