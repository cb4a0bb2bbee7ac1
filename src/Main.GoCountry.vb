Imports System.Media
Imports System.Math
Imports System.Runtime
Imports System.Speech
Imports System.Speech.Synthesis
Imports System.Xml.Serialization
Imports WMPLib
Imports AxWMPLib

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents on these four labels is what lets the MouseUp, MouseEnter and MouseLeave subs
    ''' further down attach to them through Handles clauses. Each label's caption is read by its own
    ''' MouseUp to decide whether it has been configured.
    ''' </summary>
    Friend WithEvents lblCustom5 As System.Windows.Forms.Label
    Friend WithEvents lblCustom8 As System.Windows.Forms.Label
    Friend WithEvents lblCustom7 As System.Windows.Forms.Label
    Friend WithEvents lblCustom6 As System.Windows.Forms.Label

    '######################################################COUNTIRES 

    ' countries travel code
    Private Sub GoAustralia()
        ' Every step below runs even if an earlier one fails. A failed save in WriteMe still
        ' leaves the greeting shown and AustraliaYes called. All the Go subs share this behaviour.
        On Error Resume Next
        ' CountryBusy is shared by all the Go subs. On Error Resume Next carries on past any
        ' failing step, so the last line, which clears the flag, is still reached and one failure
        ' does not block later country choices.
        If CountryBusy Then Exit Sub
        ' The flag is raised before the first call that can yield to the message loop. The guard
        ' is therefore already up when DoEvents lets queued clicks through.
        CountryBusy = True
        ' RotateEarth and QuietBoth run before speak, so whatever they start or silence happens
        ' ahead of the greeting. speak also cancels any speech still playing, so an earlier
        ' greeting is cut off here.
        RotateEarth()
        QuietBoth()
        ' This string goes to speak and is spelled for pronunciation, while the TextBox shows the
        ' written form. The two are edited separately in every Go sub.
        Call speak("Australia. gid-day")
        TextBox.Text = "G'day (Hello)"
        ' The code written to Country.txt is the saved choice, and anything reading that file must
        ' match these exact strings. They mix one and two letters: AU, AN, CA, GB, NL, C, I, J, G,
        ' F, IT, R, S, M, NG.
        Call WriteMe("Country.txt", "AU")
        ' In every Go sub, AllNo runs before that country's own Yes sub. Whatever AllNo sets, the
        ' Yes call comes last and its settings are the ones left in place.
        Call AllNo()
        ' swShowMe is an untyped field. While it is Nothing it compares unequal to "n", so ShowMe
        ' is skipped until it is set.
        If swShowMe = "n" Then ShowMe()
        ' speak is asynchronous, so the greeting keeps playing through this pause. The pause only
        ' delays the Yes call and the release of CountryBusy.
        Call Sleep(1000)
        ' DoEvents handles the messages queued during the pause, so the new TextBox text is
        ' painted before AustraliaYes runs. A click that arrived meanwhile reaches another Go sub,
        ' which returns at once while CountryBusy is set.
        Application.DoEvents()
        ' The Yes call is the last step before the flag is cleared, so it never runs ahead of the
        ' greeting, the saved code or AllNo.
        Call AustraliaYes()
        ' The flag is cleared last, so the whole sequence, pause included, counts as one busy
        ' period. A click made during it is handled by DoEvents while the flag is still set, so it
        ' is dropped rather than run afterwards.
        CountryBusy = False
    End Sub

    ''' <summary>
    ''' This is the same sequence as GoAustralia. Only the spoken and shown greetings, the saved
    ''' code AN and the final Yes call differ.
    ''' </summary>
    Private Sub GoAntarctica()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("Antarctica. hello")
        TextBox.Text = "Hello"
        Call WriteMe("Country.txt", "AN")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call AntarcticaYes()
        CountryBusy = False
    End Sub

    Private Sub GoCanada()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        ' The spoken text joins both greetings with a comma, while the TextBox separates them with
        ' a slash. The slash is only ever shown, never spoken.
        Call speak("Canada. hello, bohn jeur")
        TextBox.Text = "Hello / Bonjour"
        Call WriteMe("Country.txt", "CA")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call CanadaYes()
        CountryBusy = False
    End Sub

    Private Sub GoGreatBritain()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("Great Britain. Ello Guvna")
        TextBox.Text = "Hello Govenor"
        Call WriteMe("Country.txt", "GB")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call GreatBritainYes()
        CountryBusy = False
    End Sub

    Private Sub GoNetherlands()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("Netherlands. hoy")
        TextBox.Text = "Hoi (Hello)"
        ' Netherlands saves NL and Nigeria saves NG. Both start with N, so a reader of Country.txt
        ' needs the second letter to tell them apart.
        Call WriteMe("Country.txt", "NL")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call NetherlandsYes()
        CountryBusy = False
    End Sub

    Private Sub GOchina()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("China. nin how")
        ' The tone-marked characters need the source file to keep a Unicode encoding. Saving it in
        ' an ANSI code page would alter the displayed greeting.
        TextBox.Text = "Nín hǎo (Hello)"
        Call WriteMe("Country.txt", "C")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call ChinaYes()
        CountryBusy = False

    End Sub

    Private Sub GOindia()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("India. namastay")
        TextBox.Text = "Namaste (Hello)"
        ' India is saved as "I" and Italy as "IT", and China as "C" beside Canada's "CA". A reader
        ' that compares only the first letter cannot tell them apart.
        Call WriteMe("Country.txt", "I")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call indiaYes()
        CountryBusy = False

    End Sub

    Private Sub GOjapan()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        ' The apostrophe is inside the string literal, so Visual Basic reads it as text and not as
        ' the start of a comment.
        Call speak("Japan. Kon'nichiwa")
        TextBox.Text = "Kon'nichiwa (Hello)"
        Call WriteMe("Country.txt", "J")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call JapanYes()
        CountryBusy = False

    End Sub

    Private Sub GOgermany()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("Germany. hallo")
        TextBox.Text = "Hallo (Hello)"
        ' Germany's code G is also the first letter of Great Britain's GB. A reader that tests
        ' only whether the saved text starts with G would match both countries.
        Call WriteMe("Country.txt", "G")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call GermanyYes()
        CountryBusy = False
    End Sub

    Private Sub GOfrance()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("France. bohn jeur")
        TextBox.Text = "Bonjour (Hello)"
        Call WriteMe("Country.txt", "F")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call FranceYes()
        CountryBusy = False
    End Sub

    Private Sub GOitaly()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("Italy. Ciao")
        TextBox.Text = "Ciao (Hello)"
        Call WriteMe("Country.txt", "IT")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call ItalyYes()
        CountryBusy = False
    End Sub

    Private Sub GOrussia()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("Russia. Proshchay")
        TextBox.Text = "Proshchay (Hello)"
        Call WriteMe("Country.txt", "R")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call RussiaYes()
        CountryBusy = False
    End Sub

    Private Sub GOspain()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("Spain. Hola")
        TextBox.Text = "Hola (Hello)"
        Call WriteMe("Country.txt", "S")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call SpainYes()
        CountryBusy = False
    End Sub

    Private Sub GOMexico()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("Mexico. Hola")
        ' Spain and Mexico show the same TextBox text. Only the spoken country name, the saved
        ' code (S or M) and the Yes call tell the two apart.
        TextBox.Text = "Hola (Hello)"
        Call WriteMe("Country.txt", "M")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call MexicoYes()
        CountryBusy = False
    End Sub


    Private Sub GONigeria()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True
        RotateEarth()
        QuietBoth()
        Call speak("Nigeria. Bawoni ")
        TextBox.Text = "Bawoni (Hello)"
        Call WriteMe("Country.txt", "NG")
        Call AllNo()
        If swShowMe = "n" Then ShowMe()
        Call Sleep(1000)
        Application.DoEvents()
        Call NigeriaYes()
        CountryBusy = False
    End Sub
    ''' <summary>
    ''' This is a parameterless helper, so code other than the picture click can open the same site.
    ''' The inline handlers further down can only run from their own events.
    ''' </summary>
    Private Sub amazonItaly()
        On Error Resume Next
        ' If Process.Start throws, On Error Resume Next still lets speak and HideMe run. The bar
        ' then hides even though no browser opened.
        System.Diagnostics.Process.Start("www.Amazon.it")
        Call speak("amazon, italy")
        Call HideMe()
    End Sub

    Private Sub PicAmazonIT_Click(sender As Object, e As EventArgs) Handles PicAmazonIT.Click
        Call amazonItaly()
    End Sub

    Private Sub PicCorriereIT_Click(sender As Object, e As EventArgs) Handles PicCorriereIT.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Corriere.it")
        ' speak lowercases its text before speaking, so the capitals in these names make no
        ' difference to what is heard.
        Call speak("Corriere  ")
        Call HideMe()
    End Sub
    Private Sub ebayItaly()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Ebay.it")
        Call speak("ebay, italy")
        Call HideMe()
    End Sub
    Private Sub PicEbayIT_Click(sender As Object, e As EventArgs) Handles PicEbayIT.Click
        Call ebayItaly()
    End Sub

    Private Sub PicGazzettaIT_Click(sender As Object, e As EventArgs) Handles PicGazzettaIT.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Gazzetta.it")
        Call speak("Gazetta ")
        Call HideMe()
    End Sub
    Private Sub googleItaly()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Google.it")
        Call speak("google, italy")
        Call HideMe()
    End Sub

    Private Sub PicGoogleIT_Click(sender As Object, e As EventArgs) Handles PicGoogleIT.Click
        Call googleItaly()
    End Sub

    Private Sub PicLiberoIT_Click(sender As Object, e As EventArgs) Handles PicLiberoIT.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Libero.it")
        Call speak("Libero")
        Call HideMe()
    End Sub

    Private Sub PicPosteIT_Click(sender As Object, e As EventArgs) Handles PicPosteIT.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Poste.it")
        Call speak("Poste")
        Call HideMe()
    End Sub

    Private Sub PicRepubblicaIT_Click(sender As Object, e As EventArgs) Handles PicRepubblicaIT.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Repubblica.it")
        Call speak("Repubblica")
        Call HideMe()
    End Sub

    Private Sub PicSubitoIT_Click(sender As Object, e As EventArgs) Handles PicSubitoIT.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Subito.it")
        Call speak("Subito")
        Call HideMe()
    End Sub


    Private Sub PicUnicreditIT_Click(sender As Object, e As EventArgs) Handles PicUnicreditIT.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Unicredit.it")
        Call speak("Unicredit")
        Call HideMe()
    End Sub

    Private Sub PicAliexpressR_Click(sender As Object, e As EventArgs) Handles PicAliexpressR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Aliexpress.com")
        Call speak("Aliexpress")
        Call HideMe()
    End Sub

    ''' <summary>
    ''' The order is launch, then speak, then hide. Speech is asynchronous, so the name is still
    ''' being read after HideMe has run.
    ''' </summary>
    Private Sub PicAvitoR_Click(sender As Object, e As EventArgs) Handles PicAvitoR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Avito.ru")
        Call speak("Avito")
        Call HideMe()
    End Sub

    Private Sub googleRussia()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Google.ru")
        Call speak("google, russia")
        Call HideMe()
    End Sub
    Private Sub PicGoogleR_Click(sender As Object, e As EventArgs) Handles PicGoogleR.Click
        Call googleRussia()
    End Sub

    Private Sub PicLivejournalR_Click(sender As Object, e As EventArgs) Handles PicLivejournalR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Livejournal.com")
        Call speak("Live Journal")
        Call HideMe()
    End Sub

    Private Sub PicMailR_Click(sender As Object, e As EventArgs) Handles PicMailR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Mail.ru")
        Call speak("Mail")
        Call HideMe()
    End Sub

    Private Sub PicOkR_Click(sender As Object, e As EventArgs) Handles PicOkR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Ok.ru")
        Call speak("Ok")
        Call HideMe()
    End Sub

    Private Sub PicRamblerR_Click(sender As Object, e As EventArgs) Handles PicRamblerR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Rambler.ru")
        Call speak("Rambler")
        Call HideMe()
    End Sub

    Private Sub PicSberbankR_Click(sender As Object, e As EventArgs) Handles PicSberbankR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Sberbank.ru")
        ' The spoken name is split into two words while the host is one. The two strings are
        ' independent, and changing one does not change the other.
        Call speak("Sber Bank")
        Call HideMe()
    End Sub

    Private Sub PicYandexR_Click(sender As Object, e As EventArgs) Handles PicYandexR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Yandex.ru")
        Call speak("Yandex")
        Call HideMe()
    End Sub


    Private Sub PicVkR_Click(sender As Object, e As EventArgs) Handles PicVkR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Vk.com")
        Call speak("Vk")
        Call HideMe()
    End Sub

    Private Sub PicAbcES_Click(sender As Object, e As EventArgs) Handles PicAbcES.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Abc.es")
        ' The spaced letters appear only in the spoken text. The launched host is written
        ' separately without spaces.
        Call speak("A B C")
        Call HideMe()
    End Sub


    Private Sub amazonSpain()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Amazon.es")
        Call speak("amazon, spain")
        Call HideMe()
    End Sub
    Private Sub PicAmazonES_Click(sender As Object, e As EventArgs) Handles PicAmazonES.Click
        Call amazonSpain()
    End Sub

    Private Sub PicAsES_Click(sender As Object, e As EventArgs) Handles PicAsES.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.As.com")
        Call speak("As")
        Call HideMe()
    End Sub

    Private Sub ebaySpain()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Ebay.es")
        Call speak("ebay, spain")
        Call HideMe()
    End Sub
    Private Sub PicEbayES_Click(sender As Object, e As EventArgs) Handles PicEbayES.Click
        Call ebaySpain()
    End Sub

    Private Sub PicElmundoES_Click(sender As Object, e As EventArgs) Handles PicElmundoES.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Elmundo.es")
        Call speak("El mundo")
        Call HideMe()
    End Sub

    Private Sub PicElpaisES_Click(sender As Object, e As EventArgs) Handles PicElpaisES.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Elpais.com")
        ' The spoken form is spelled differently from the host. Editing either string leaves the
        ' other unchanged.
        Call speak("El payes")
        Call HideMe()
    End Sub

    Private Sub googleUSA()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Google.com")
        Call speak("google, USA")
        Call HideMe()
    End Sub
    Private Sub googleSpain()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Google.es")
        Call speak("google, spain")
        Call HideMe()
    End Sub
    Private Sub PicGoogleES_Click(sender As Object, e As EventArgs) Handles PicGoogleES.Click
        Call googleSpain()
    End Sub


    Private Sub PicElCorteInglesES_Click(sender As Object, e As EventArgs) Handles PicElCorteInglesES.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Elcorteingles.es")
        Call speak("el corte inglaze")
        Call HideMe()
    End Sub

    Private Sub PicMarcaES_Click(sender As Object, e As EventArgs) Handles PicMarcaES.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Marca.com")
        Call speak("Marca")
        Call HideMe()
    End Sub

    Private Sub PicMilanunciosES_Click(sender As Object, e As EventArgs) Handles PicMilanunciosES.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Milanuncios.com")
        Call speak("mila-noonshios")
        Call HideMe()
    End Sub
    ''' <summary>
    ''' Clipboard.GetText returns an empty string when the clipboard holds no text, such as an image
    ''' or a file list, so that case gets the spoken notice instead.
    ''' </summary>
    Public Sub ReadMe()
        ' GetText is read twice, once for the test and once to speak. Each click calls speak,
        ' which cancels any earlier speech, so clicking again restarts the reading from the start.
        If Clipboard.GetText <> "" Then
            speak(Clipboard.GetText)
        Else
            speak("there is nothing on the windows clipboard to reed.")
        End If
    End Sub
    ''' <summary>
    ''' This is wired to MouseUp so the buttons can be told apart. Left reads the clipboard, right
    ''' speaks the help text, and any other button does nothing.
    ''' </summary>
    Private Sub PicSpeaker_MouseUp(sender As Object, e As MouseEventArgs) Handles PicSpeaker.MouseUp

        Select Case e.Button
            Case MouseButtons.Left
                ' The call has no arguments, so it resolves to this clipboard ReadMe and not to
                ' the file-reading ReadMe, which takes a file name and a ByRef text.
                ReadMe()
            Case MouseButtons.Right
                ' Words such as "coppeed" and "red" are spelled for the speech engine and are
                ' never shown, so correcting them changes only how they sound.
                speak("when you click the speaker icon, any text that was last coppeed to the windows clipboard, will be red to you. go ahead and click this icon again.")
        End Select

    End Sub

    Private Sub GoWorldSiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GoWorldSiteToolStripMenuItem.Click
        Call goworldgo()
    End Sub

    Private Sub ToolStripBrazil_Click(sender As Object, e As EventArgs)
        Call GObrazil()
    End Sub

    ''' <summary>
    ''' The menu hides as soon as the pointer leaves it, instead of waiting for a click elsewhere.
    ''' </summary>
    Private Sub ContextNotify_MouseLeave(sender As Object, e As EventArgs) Handles ContextNotify.MouseLeave
        Call ContextNotify.Hide()
    End Sub


    Private Sub lblCustom1_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCustom1.DragLeave

    End Sub

    ''' <summary>
    ''' This is wired to MouseUp rather than Click so the pressed button is known, and any button
    ''' other than left returns at once. Unlike labels 2 to 8, this label decides whether it is
    ''' configured from the URL box, not from its own caption.
    ''' </summary>
    Private Sub lblCustom1_MouseUp(sender As Object, e As MouseEventArgs) Handles lblCustom1.MouseUp
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        ' The test is case sensitive and matches anywhere in the text. A real host containing the
        ' lowercase word "example" is therefore treated as unconfigured and only gets the spoken
        ' hint.
        If MenuCustom1URL.Text.Contains("example") Then
            ' Exit Sub here also skips HideMe, so the bar stays on screen after the spoken hint.
            Call speak("right click webs 1 thru 10 to configure your custom web sites.")
            Exit Sub
        ElseIf MenuCustom1URL.Text = "mail.google.com" Then
            System.Diagnostics.Process.Start("https://mail.google.com")
            Call speak("google mail")
        Else
            System.Diagnostics.Process.Start("www." & MenuCustom1URL.Text)
            Call speak(MenuCustom1URL.Text.Replace("www.", ""))
        End If
        Call HideMe()

    End Sub

    Private Sub lblCustom1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom1.MouseEnter
        ' Hover colours come from the shared enterColor and leaveColor fields, so changing those
        ' fields restyles every custom label at once.
        lblCustom1.ForeColor = enterColor
    End Sub

    Private Sub lblCustom1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom1.MouseLeave
        lblCustom1.ForeColor = leaveColor
    End Sub

    ''' <summary>
    ''' This follows the same MouseUp rule as lblCustom1, but the configured test reads the caption
    ''' instead of the URL box. An empty or blank caption, or the default "web2" in any case and
    ''' with any surrounding spaces, does nothing even when the URL box holds a host.
    ''' </summary>
    Private Sub lblCustom2_MouseUp(sender As Object, e As MouseEventArgs) Handles lblCustom2.MouseUp
        ' On Error Resume Next covers a failing Process.Start here as well, so the name is still
        ' spoken and HideMe still runs when nothing opens.
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If Trim(LCase(lblCustom2.Text)) = "" Or Trim(LCase(lblCustom2.Text)) = "web2" Then
            Exit Sub
        End If
        ' Unlike lblCustom1, the special host is spoken as its raw text, because the speech step
        ' sits after the If and runs for both branches.
        If MenuCustom2URL.Text = "mail.google.com" Then
            System.Diagnostics.Process.Start("https://mail.google.com")
        Else
            System.Diagnostics.Process.Start("www." & MenuCustom2URL.Text)
        End If
        ' speak cancels anything already playing, so clicking a second custom label quickly
        ' replaces this name with the new one.
        Call speak(MenuCustom2URL.Text.Replace("www.", ""))
        Call HideMe()
    End Sub

    Private Sub lblCustom2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom2.MouseEnter
        lblCustom2.ForeColor = enterColor
    End Sub

    Private Sub lblCustom2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom2.MouseLeave
        lblCustom2.ForeColor = leaveColor
    End Sub

    ''' <summary>
    ''' This follows the lblCustom2 rules with "web3" as the default caption. Labels 4 to 8 repeat
    ''' the pattern with their own numbers.
    ''' </summary>
    Private Sub lblCustom3_MouseUp(sender As Object, e As MouseEventArgs) Handles lblCustom3.MouseUp
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        ' This single-line If with Exit Sub behaves the same as the multi-line block used for
        ' lblCustom2.
        If Trim(LCase(lblCustom3.Text)) = "" Or Trim(LCase(lblCustom3.Text)) = "web3" Then Exit Sub
        If MenuCustom3URL.Text = "mail.google.com" Then
            System.Diagnostics.Process.Start("https://mail.google.com")
        Else
            System.Diagnostics.Process.Start("www." & MenuCustom3URL.Text)
        End If
        Call speak(MenuCustom3URL.Text.Replace("www.", ""))
        Call HideMe()
    End Sub

    Private Sub lblCustom3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom3.MouseEnter
        lblCustom3.ForeColor = enterColor
    End Sub

    Private Sub lblCustom3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom3.MouseLeave
        lblCustom3.ForeColor = leaveColor
    End Sub

    Private Sub lblCustom4_MouseUp(sender As Object, e As MouseEventArgs) Handles lblCustom4.MouseUp
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If Trim(LCase(lblCustom4.Text)) = "" Or Trim(LCase(lblCustom4.Text)) = "web4" Then
            Exit Sub
        End If
        If MenuCustom4URL.Text = "mail.google.com" Then
            System.Diagnostics.Process.Start("https://mail.google.com")
        Else
            System.Diagnostics.Process.Start("www." & MenuCustom4URL.Text)
        End If
        Call speak(MenuCustom4URL.Text.Replace("www.", ""))
        Call HideMe()
    End Sub

    Private Sub lblCustom4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom4.MouseEnter
        lblCustom4.ForeColor = enterColor
    End Sub

    Private Sub lblCustom4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom4.MouseLeave
        lblCustom4.ForeColor = leaveColor
    End Sub

    Private Sub lblCustom5_MouseUp(sender As Object, e As MouseEventArgs) Handles lblCustom5.MouseUp
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If Trim(LCase(lblCustom5.Text)) = "" Or Trim(LCase(lblCustom5.Text)) = "web5" Then Exit Sub
        If MenuCustom5URL.Text = "mail.google.com" Then
            System.Diagnostics.Process.Start("https://mail.google.com")
        Else
            System.Diagnostics.Process.Start("www." & MenuCustom5URL.Text)
        End If
        ' What is spoken comes from the URL box, not from the caption, so a caption reading
        ' differently from the host is never heard.
        Call speak(MenuCustom5URL.Text.Replace("www.", ""))
        Call HideMe()
    End Sub

    Private Sub lblCustom5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom5.MouseEnter
        lblCustom5.ForeColor = enterColor
    End Sub

    Private Sub lblCustom5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom5.MouseLeave
        lblCustom5.ForeColor = leaveColor
    End Sub

    Private Sub lblCustom6_MouseUp(sender As Object, e As MouseEventArgs) Handles lblCustom6.MouseUp
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If Trim(LCase(lblCustom6.Text)) = "" Or Trim(LCase(lblCustom6.Text)) = "web6" Then Exit Sub
        If MenuCustom6URL.Text = "mail.google.com" Then
            System.Diagnostics.Process.Start("https://mail.google.com")
        Else
            System.Diagnostics.Process.Start("www." & MenuCustom6URL.Text)
        End If
        Call speak(MenuCustom6URL.Text.Replace("www.", ""))
        Call HideMe()
    End Sub

    Private Sub lblCustom6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom6.MouseEnter
        lblCustom6.ForeColor = enterColor
    End Sub

    Private Sub lblCustom6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom6.MouseLeave
        lblCustom6.ForeColor = leaveColor
    End Sub

    Private Sub lblCustom7_MouseUp(sender As Object, e As MouseEventArgs) Handles lblCustom7.MouseUp
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        ' The caption is lowercased before it is trimmed, and both steps run again on the right
        ' side of Or, since Or evaluates both operands.
        If Trim(LCase(lblCustom7.Text)) = "" Or Trim(LCase(lblCustom7.Text)) = "web7" Then Exit Sub
        If MenuCustom7URL.Text = "mail.google.com" Then
            System.Diagnostics.Process.Start("https://mail.google.com")
        Else
            System.Diagnostics.Process.Start("www." & MenuCustom7URL.Text)
        End If
        Call speak(MenuCustom7URL.Text.Replace("www.", ""))
        Call HideMe()
    End Sub

    Private Sub lblCustom7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom7.MouseEnter
        lblCustom7.ForeColor = enterColor
    End Sub

    Private Sub lblCustom7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCustom7.MouseLeave
        lblCustom7.ForeColor = leaveColor
    End Sub

    Private Sub lblCustom8_MouseUp(sender As Object, e As MouseEventArgs) Handles lblCustom8.MouseUp
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        ' Any caption other than blank or web8 counts as configured, even if the URL box is still
        ' empty.
        If Trim(LCase(lblCustom8.Text)) = "" Or Trim(LCase(lblCustom8.Text)) = "web8" Then Exit Sub
        If MenuCustom8URL.Text = "mail.google.com" Then
            System.Diagnostics.Process.Start("https://mail.google.com")
        Else
            System.Diagnostics.Process.Start("www." & MenuCustom8URL.Text)
        End If
        Call speak(MenuCustom8URL.Text.Replace("www.", ""))
        ' HideMe runs only after a left click on a configured label. The early Exit Sub lines
        ' above leave the bar showing.
        Call HideMe()
    End Sub

End Class
