Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Devices
Imports System.Speech
Imports System.Speech.Synthesis
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Speech.Recognition
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Management
Imports WMPLib
Imports System.Security.Permissions
Imports AxWMPLib


Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on MouseUp so that a selection made by dragging is complete before it is read. Leading
    ''' and trailing spaces are trimmed off before copying and speaking.
    ''' </summary>
    Private Sub MenuCustom2Notes_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom2Notes.MouseUp
        ' MySelectedText is not declared in this method, so it is form-level state, and the notes
        ' handler that ran last leaves its selection in it. VB Trim removes only spaces, so a
        ' selection made of just a tab or a line break still passes the length check below.
        MySelectedText = Trim(MenuCustom2Notes.SelectedText)
        ' The selection is empty when nothing is highlighted, and Clipboard.SetText throws on an
        ' empty string. These handlers have no error trap, so this early exit is what keeps an
        ' empty or all-space selection from raising an error.
        If MySelectedText.Length < 1 Then
            Exit Sub
        End If
        ' The text is stored in the plain Text format only. Any exception from the clipboard, such
        ' as another process holding it open, reaches the caller because nothing here catches it.
        System.Windows.Forms.Clipboard.SetText(MySelectedText, TextDataFormat.Text)

        ' Once cnt92 equals 92 it is no longer incremented, so it never goes past 92 and the short
        ' notice stays for the rest of the session.
        If cnt92 <> 92 Then
            ' cnt92 is shared by all nine notes handlers, so copies from any box count toward one
            ' limit. Starting from 0, copies one to 92 hear the long notice and cnt92 reaches 92
            ' on the 92nd. From the 93rd copy on, the short form is spoken.
            cnt92 = cnt92 + 1
            ' The misspelled word is the text handed to speak, so editing it changes the spoken
            ' notice rather than anything shown on screen.
            speak(MySelectedText & ", has been coppeed to the windows clipboard for quick paste.")
        Else
            speak(MySelectedText & ", coppeed")
        End If
    End Sub
    ''' <summary>
    ''' Same steps as MenuCustom2Notes_MouseUp, using the same MySelectedText and cnt92. A change to
    ''' the wording or to the limit of 92 has to be made in each of the nine handlers to keep them
    ''' alike.
    ''' </summary>
    Private Sub MenuCustom3Notes_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom3Notes.MouseUp
        ' Reads only this box's selection, whichever control has focus, because the Handles clause
        ' ties the handler to MenuCustom3Notes alone.
        MySelectedText = Trim(MenuCustom3Notes.SelectedText)
        ' An empty selection returns before the clipboard is touched, so whatever was copied
        ' earlier stays available to paste.
        If MySelectedText.Length < 1 Then
            Exit Sub
        End If
        ' SetText replaces the clipboard contents, so earlier data in any format, such as an
        ' image, is gone after this call.
        System.Windows.Forms.Clipboard.SetText(MySelectedText, TextDataFormat.Text)

        ' The test runs before the increment, so the value compared is the number of earlier
        ' copies, not counting this one.
        If cnt92 <> 92 Then
            cnt92 = cnt92 + 1
            ' The selection is read out in full ahead of the notice, so a long selection makes a
            ' long spoken message.
            speak(MySelectedText & ", has been coppeed to the windows clipboard for quick paste.")
        Else
            ' The short form still begins with the whole selection; only the trailing notice is
            ' shortened.
            speak(MySelectedText & ", coppeed")
        End If

    End Sub
    ''' <summary>
    ''' Copy handler for MenuCustom4Notes, with the same flow and the same shared counter as the
    ''' other notes boxes.
    ''' </summary>
    Private Sub MenuCustom4Notes_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom4Notes.MouseUp
        ' Trim returns a new string, so the box's own text and highlighted selection are left as
        ' they were.
        MySelectedText = Trim(MenuCustom4Notes.SelectedText)
        If MySelectedText.Length < 1 Then
            Exit Sub
        End If
        System.Windows.Forms.Clipboard.SetText(MySelectedText, TextDataFormat.Text)

        If cnt92 <> 92 Then
            cnt92 = cnt92 + 1
            speak(MySelectedText & ", has been coppeed to the windows clipboard for quick paste.")
        Else
            speak(MySelectedText & ", coppeed")
        End If

    End Sub
    ''' <summary>
    ''' Text copied here overwrites whatever another notes box last put on the clipboard.
    ''' </summary>
    Private Sub MenuCustom5Notes_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom5Notes.MouseUp
        MySelectedText = Trim(MenuCustom5Notes.SelectedText)
        If MySelectedText.Length < 1 Then
            Exit Sub
        End If
        System.Windows.Forms.Clipboard.SetText(MySelectedText, TextDataFormat.Text)

        ' Once earlier copies in any box have brought the shared count to 92, this box speaks only
        ' the short form, even on its own first copy.
        If cnt92 <> 92 Then
            cnt92 = cnt92 + 1
            speak(MySelectedText & ", has been coppeed to the windows clipboard for quick paste.")
        Else
            speak(MySelectedText & ", coppeed")
        End If

    End Sub
    ''' <summary>
    ''' The clipboard is set before speak is called, so the text is already in place for pasting
    ''' when the notice starts.
    ''' </summary>
    Private Sub MenuCustom6Notes_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom6Notes.MouseUp
        MySelectedText = Trim(MenuCustom6Notes.SelectedText)
        If MySelectedText.Length < 1 Then
            Exit Sub
        End If
        System.Windows.Forms.Clipboard.SetText(MySelectedText, TextDataFormat.Text)

        If cnt92 <> 92 Then
            cnt92 = cnt92 + 1
            speak(MySelectedText & ", has been coppeed to the windows clipboard for quick paste.")
        Else
            speak(MySelectedText & ", coppeed")
        End If

    End Sub
    ''' <summary>
    ''' Handler for MenuCustom7Notes, following the same trim, check, copy and speak order as the
    ''' rest.
    ''' </summary>
    Private Sub MenuCustom7Notes_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom7Notes.MouseUp
        MySelectedText = Trim(MenuCustom7Notes.SelectedText)
        If MySelectedText.Length < 1 Then
            Exit Sub
        End If
        System.Windows.Forms.Clipboard.SetText(MySelectedText, TextDataFormat.Text)

        If cnt92 <> 92 Then
            cnt92 = cnt92 + 1
            speak(MySelectedText & ", has been coppeed to the windows clipboard for quick paste.")
        Else
            speak(MySelectedText & ", coppeed")
        End If

    End Sub
    ''' <summary>
    ''' Handler for MenuCustom8Notes. An all-space selection trims to empty and exits before
    ''' anything is copied or spoken.
    ''' </summary>
    Private Sub MenuCustom8Notes_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom8Notes.MouseUp
        MySelectedText = Trim(MenuCustom8Notes.SelectedText)
        If MySelectedText.Length < 1 Then
            Exit Sub
        End If
        System.Windows.Forms.Clipboard.SetText(MySelectedText, TextDataFormat.Text)

        If cnt92 <> 92 Then
            cnt92 = cnt92 + 1
            speak(MySelectedText & ", has been coppeed to the windows clipboard for quick paste.")
        Else
            speak(MySelectedText & ", coppeed")
        End If

    End Sub
    ''' <summary>
    ''' Handler for MenuCustom9Notes. It writes MySelectedText just as its siblings do, so the field
    ''' always holds the most recent non-empty copy or the empty result of an aborted one.
    ''' </summary>
    Private Sub MenuCustom9Notes_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom9Notes.MouseUp
        MySelectedText = Trim(MenuCustom9Notes.SelectedText)
        If MySelectedText.Length < 1 Then
            Exit Sub
        End If
        System.Windows.Forms.Clipboard.SetText(MySelectedText, TextDataFormat.Text)

        If cnt92 <> 92 Then
            cnt92 = cnt92 + 1
            speak(MySelectedText & ", has been coppeed to the windows clipboard for quick paste.")
        Else
            speak(MySelectedText & ", coppeed")
        End If

    End Sub
    ''' <summary>
    ''' Handler for MenuCustom10Notes. It behaves the same as the others and shares the count of 92
    ''' with them.
    ''' </summary>
    Private Sub MenuCustom10Notes_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom10Notes.MouseUp
        MySelectedText = Trim(MenuCustom10Notes.SelectedText)
        If MySelectedText.Length < 1 Then
            Exit Sub
        End If
        System.Windows.Forms.Clipboard.SetText(MySelectedText, TextDataFormat.Text)
        If cnt92 <> 92 Then
            cnt92 = cnt92 + 1
            speak(MySelectedText & ", has been coppeed to the windows clipboard for quick paste.")
        Else
            speak(MySelectedText & ", coppeed")
        End If

    End Sub
    ''' <summary>
    ''' Opens Wikipedia, either at the main page or at an article titled by the box text, then
    ''' speaks what it did and hides the form.
    ''' </summary>
    Private Sub wikipedia()
        ' With this in place, a failing Process.Start is skipped, and speak and HideMe still run.
        On Error Resume Next
        ' Writes the trimmed text back, so the box, the address and the spoken text all use the
        ' same string.
        TextBox.Text = Trim(TextBox.Text)
        ' After the write-back above, this Trim changes nothing further. An empty or all-space box
        ' opens the main page.
        If Trim(TextBox.Text) = "" Then
            Process.Start("https://en.wikipedia.org")
            speak("wikipedia")
        Else
            Process.Start("https://en.wikipedia.org/wiki/" + Uri.EscapeDataString(TextBox.Text))
            ' The spoken text uses the unescaped box text, so the listener hears the words as
            ' typed rather than the encoded address.
            speak("searching , " + TextBox.Text)
        End If
        ' Reached from both branches, and also after a failed Process.Start because of the error
        ' handler.
        HideMe()
    End Sub

    ''' <summary>
    ''' The button only forwards the click; the trimming and the choice of address both happen in
    ''' wikipedia.
    ''' </summary>
    Private Sub btnWiki_Click(sender As System.Object, e As System.EventArgs) Handles btnWiki.Click
        wikipedia()
    End Sub
    ''' <summary>
    ''' The query is not put into the address. The home page is opened and the text is typed into it
    ''' by keystrokes. With an empty box, the Exit Sub below ends the method before any keys are
    ''' sent.
    ''' </summary>
    Private Sub bing()
        ' Without this line, an error from Process.Start would skip HideMe and the delayed typing.
        On Error Resume Next
        ' Same write-back as in wikipedia, so the keys typed later and the spoken text both match
        ' the box.
        TextBox.Text = Trim(TextBox.Text)
        If Trim(TextBox.Text) = "" Then
            ' The empty case opens the same home page as the search case but returns straight
            ' after, so no keys are sent.
            Process.Start("www.Bing.com")
            speak("Bing")
            HideMe()
            Exit Sub
        End If
        Process.Start("www.Bing.com")
        ' Spoken while the form is still visible, with the query following the word searching.
        speak("searching, " + TextBox.Text)
        ' Lets pending window messages run before the form is hidden and the thread waits.
        Application.DoEvents()
        HideMe()
        ' Typing waits until Sleep returns so the page can come up first. The form is hidden
        ' before this, so the browser can take focus.
        Sleep(4000)
        ' SendKeys treats + ^ % ~ and the various brackets as key codes, so each of them is put
        ' in braces to be typed as itself. The keys go to whichever window has focus at this
        ' moment, not necessarily the browser's search box.
        SendKeys.Send(Regex.Replace(TextBox.Text, "[+^%~(){}\[\]]", "{$0}"))
    End Sub

    ''' <summary>
    ''' Same flow as bing, including the pause and SendKeys. Keep the two in step when either
    ''' changes.
    ''' </summary>
    Private Sub yahoo()
        On Error Resume Next
        TextBox.Text = Trim(TextBox.Text)
        If Trim(TextBox.Text) = "" Then
            Process.Start("www.yahoo.com")
            speak("Yahoo")
            HideMe()
            Exit Sub
        End If
        ' Only a non-empty box reaches this call, because the empty case above has already
        ' returned.
        Process.Start("www.yahoo.com")
        speak("searching, " + TextBox.Text)
        Application.DoEvents()
        HideMe()
        Sleep(4000)
        ' Escaping example: C++ (lang) is sent as C{+}{+} {(}lang{)}, which types C++ (lang)
        ' literally. The replacement never produces an Enter key, so the query is typed but not
        ' submitted.
        SendKeys.Send(Regex.Replace(TextBox.Text, "[+^%~(){}\[\]]", "{$0}"))
    End Sub
    ''' <summary>
    ''' Forwards to bing; no trimming or checking happens in the handler itself.
    ''' </summary>
    Private Sub btnBing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBing.Click
        bing()
    End Sub

    ''' <summary>
    ''' Forwards to yahoo, which does its own trimming and its own empty check.
    ''' </summary>
    Private Sub btnYahoo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYahoo.Click
        yahoo()
    End Sub

    Private Sub MenuCustom1Name_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom1Name.MouseUp

    End Sub

    Private Sub MenuCustom1URL_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuCustom1URL.MouseUp

    End Sub

    Private Sub ContextSpeech_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextSpeech.Opening

    End Sub

    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ContextSpeech.Visible = True
    End Sub

    Private Sub ClickEachEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClickEachEntryToolStripMenuItem.Click
        ' Shows the ContextSpeech menu. Its item handlers here speak a line of help and then show
        ' the menu again, so the user can go through the entries one by one.
        ContextSpeech.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ContextSpeech.Visible = True
    End Sub

    ''' <summary>
    ''' Every site method below follows this pattern: open one address, speak a name, then HideMe.
    ''' Because of On Error Resume Next, a failed launch still speaks and hides the form.
    ''' </summary>
    Private Sub amazon()
        On Error Resume Next
        Process.Start("www.amazon.com")
        speak("amazon")
        HideMe()
    End Sub
    Private Sub ABCau()
        On Error Resume Next
        ' Host names are not case sensitive, so capitals such as those in Abc.net.au do not change
        ' which site opens.
        Process.Start("www.Abc.net.au")
        speak("ABC")
        HideMe()
    End Sub
    Private Sub BOMau()
        On Error Resume Next
        Process.Start("www.Bom.gov.au")
        ' The spoken name is written out in full in this string and is not taken from the address.
        speak("bureau of meteorology")
        HideMe()
    End Sub
    Private Sub CommBankAU()
        On Error Resume Next
        Process.Start("www.Commbank.com.au")
        speak("Commonwealth Bank")
        HideMe()
    End Sub
    Private Sub DiplyAU()
        On Error Resume Next
        Process.Start("www.Diply.com")
        speak("diply")
        HideMe()
    End Sub
    Private Sub GumtreeAU()
        On Error Resume Next
        Process.Start("www.Gumtree.com.au")
        ' Spoken as two words, while the address joins them, so the two strings have to be edited
        ' separately.
        speak("gum tree")
        HideMe()
    End Sub
    Private Sub NewsAU()
        On Error Resume Next
        Process.Start("www.News.com.au")
        speak("news")
        HideMe()
    End Sub
    Private Sub nyTimes()
        On Error Resume Next
        Process.Start("www.nytimes.com")
        ' Each site method keeps the address and the spoken name as two separate literals, so
        ' renaming a site means changing both.
        speak("new york times")
        HideMe()
    End Sub
    Private Sub RealEstateAU()
        On Error Resume Next
        Process.Start("www.Realestate.com.au")
        speak("real estate")
        HideMe()
    End Sub
    Private Sub SeekAU()
        On Error Resume Next
        Process.Start("www.Seek.com.au")
        speak("Seek")
        HideMe()
    End Sub
    Private Sub SMHau()
        On Error Resume Next
        Process.Start("www.Smh.com.au")
        speak("Sydney morning herald")
        HideMe()
    End Sub
    Private Sub LADbibleAU()
        On Error Resume Next
        Process.Start("www.Theladbible.com")
        ' LADbibleAU and LADbibleUK open the same address, so a change to one does not reach the
        ' other.
        speak("LAD bible")
        HideMe()
    End Sub

    ''' <summary>
    ''' Each picture handler only forwards to one site method. The address and the spoken name are
    ''' changed in that method, not here.
    ''' </summary>
    Private Sub picAmazon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picAmazon.Click
        amazon()
    End Sub

    Private Sub PicABCau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicABCau.Click
        ABCau()
    End Sub

    Private Sub PicBOMau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBOMau.Click
        BOMau()
    End Sub

    Private Sub PicCommBankAU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicCommBankAU.Click
        CommBankAU()
    End Sub

    Private Sub PicDiplyAU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDiplyAU.Click
        DiplyAU()
    End Sub

    Private Sub PicGumtreeAU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGumtreeAU.Click
        GumtreeAU()
    End Sub

    Private Sub PicNewsAU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicNewsAU.Click
        NewsAU()
    End Sub

    Private Sub PicRealEstateAU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicRealEstateAU.Click
        RealEstateAU()
    End Sub

    Private Sub PicSeekAU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSeekAU.Click
        SeekAU()
    End Sub

    Private Sub PicSMHau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSMHau.Click
        SMHau()
    End Sub

    Private Sub PicLADbibleAU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicLADbibleAU.Click
        LADbibleAU()
    End Sub

    ''' <summary>
    ''' PicBestBuyCA calls bestbuyCA, which opens the .ca store and adds the country to the spoken
    ''' name.
    ''' </summary>
    Private Sub PicBestBuyCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBestBuyCA.Click
        bestbuyCA()
    End Sub

    Private Sub PicCBCca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicCBCca.Click
        CBC()
    End Sub

    ''' <summary>
    ''' Forwards to CraigslistCA, whose name differs in capitals from the picture's name.
    ''' </summary>
    Private Sub PicCraigsListCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicCraigsListCA.Click
        CraigslistCA()
    End Sub

    Private Sub PicDiplyCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDiplyCA.Click
        diply()
    End Sub

    ''' <summary>
    ''' PicGfycatCA calls gfycat, a method with no country in its name or address.
    ''' </summary>
    Private Sub PicGfycatCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGfycatCA.Click
        gfycat()
    End Sub

    Private Sub PicKijijiCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicKijijiCA.Click
        kijiji()
    End Sub

    ''' <summary>
    ''' Forwards to royalbank, whose address ends in .com although the picture is tagged CA.
    ''' </summary>
    Private Sub PicRoyalBankCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicRoyalBankCA.Click
        royalbank()
    End Sub

    Private Sub PicTDca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTDca.Click
        td()
    End Sub

    ''' <summary>
    ''' Forwards to weathernet, which opens the /ca path on its host.
    ''' </summary>
    Private Sub PicWeatherNetCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWeatherNetCA.Click
        weathernet()
    End Sub
    ''' <summary>
    ''' Called from PicTDca. The letters TD are passed to speak exactly as written.
    ''' </summary>
    Private Sub td()
        On Error Resume Next
        Process.Start("www.td.com")
        speak("TD")
        HideMe()
    End Sub
    Private Sub CBC()
        On Error Resume Next
        Process.Start("www.CBC.ca")
        speak("CBC")
        HideMe()
    End Sub
    ''' <summary>
    ''' The spoken name splits the site name into two words, while the address keeps it joined.
    ''' </summary>
    Private Sub CraigslistCA()
        On Error Resume Next
        Process.Start("www.Craigslist.ca")
        speak("craigs list")
        HideMe()
    End Sub

    ''' <summary>
    ''' Shared by PicDiplyCA and PicDiply. DiplyAU and DiplyUK open the same host through their own
    ''' methods, so a change here does not reach them.
    ''' </summary>
    Private Sub diply()
        On Error Resume Next
        Process.Start("www.diply.com")
        speak("diply")
        HideMe()
    End Sub
    ''' <summary>
    ''' ebayAU and EbayCA both speak ebay, and amazon, AmazonCA and AmazonUK all speak amazon. Only
    ''' the Google methods and bestbuyCA put a country into the spoken name, so for the others the
    ''' sound does not tell the regions apart.
    ''' </summary>
    Private Sub ebayAU()
        On Error Resume Next
        Process.Start("www.ebay.com.au")
        speak("ebay")
        HideMe()
    End Sub
    ''' <summary>
    ''' GoogleCanada, GoogleUK and googleNetherlands use the same form: the word google, a comma,
    ''' then the country.
    ''' </summary>
    Private Sub GoogleAustralia()
        On Error Resume Next
        Process.Start("www.google.com.au")
        speak("google, australia")
        HideMe()
    End Sub
    Private Sub gfycat()
        On Error Resume Next
        Process.Start("www.gfycat.com")
        ' The spoken text is what the synthesizer reads, and it is spelled differently from the
        ' host name. Changing the spelling changes what the user hears. The same applies to "new"
        ' for Nu and "C N N".
        speak("jiffy-cat")
        HideMe()
    End Sub
    Private Sub kijiji()
        On Error Resume Next
        Process.Start("www.kijiji.ca")
        speak("kijiji")
        HideMe()
    End Sub
    ''' <summary>
    ''' The address ends in .com, so PicRoyalBankCA does not open a .ca host.
    ''' </summary>
    Private Sub royalbank()
        On Error Resume Next
        Process.Start("www.royalbank.com")
        speak("royal bank")
        HideMe()
    End Sub
    Private Sub weathernet()
        On Error Resume Next
        ' The only address here that carries a path after the host.
        Process.Start("www.theweathernetwork.com/ca")
        speak("weather network")
        HideMe()
    End Sub
    Private Sub bestbuy()
        On Error Resume Next
        Process.Start("www.Bestbuy.com")
        speak("best buy")
        HideMe()
    End Sub
    ''' <summary>
    ''' Compared with bestbuy, this opens the .ca host and appends canada to the spoken name after a
    ''' comma.
    ''' </summary>
    Private Sub bestbuyCA()
        On Error Resume Next
        Process.Start("www.Bestbuy.ca")
        speak("best buy, canada")
        HideMe()
    End Sub
    Private Sub GoogleCanada()
        On Error Resume Next
        Process.Start("www.google.ca")
        speak("google, canada")
        HideMe()
    End Sub
    Private Sub EbayCA()
        On Error Resume Next
        Process.Start("www.ebay.ca")
        speak("ebay")
        HideMe()
    End Sub
    Private Sub AmazonCA()
        On Error Resume Next
        Process.Start("www.amazon.ca")
        speak("amazon")
        HideMe()
    End Sub
    Private Sub CNN()
        On Error Resume Next
        Process.Start("www.cnn.com")
        speak("C N N")
        HideMe()
    End Sub
    Private Sub Foxnews()
        On Error Resume Next
        Process.Start("www.foxnews.com")
        speak("fox news")
        HideMe()
    End Sub
    Private Sub HuffingtonPost()
        On Error Resume Next
        Process.Start("www.HuffingtonPost.com")
        speak("Huffington Post")
        HideMe()
    End Sub
    ''' <summary>
    ''' TheGuardian and Guardian open the same host with different capitals. PicGuardian calls
    ''' Guardian, so edits here do not change what that picture does.
    ''' </summary>
    Private Sub TheGuardian()
        On Error Resume Next
        Process.Start("www.TheGuardian.com")
        speak("The Guardian")
        HideMe()
    End Sub
    ''' <summary>
    ''' Called from PicWeatherUS. The spoken name is a phrase that differs from the host name.
    ''' </summary>
    Private Sub Weather()
        On Error Resume Next
        Process.Start("www.weather.com")
        speak("the weather channel")
        HideMe()
    End Sub
    Private Sub AmazonUK()
        On Error Resume Next
        Process.Start("www.Amazon.co.uk")
        speak("Amazon")
        HideMe()
    End Sub
    Private Sub BBC()
        On Error Resume Next
        Process.Start("www.Bbc.co.uk")
        speak("BBC")
        HideMe()
    End Sub
    ''' <summary>
    ''' The letters are spaced in the spoken text, as in C N N and N O S.
    ''' </summary>
    Private Sub Bt()
        On Error Resume Next
        Process.Start("www.Bt.com")
        speak("B T")
        HideMe()
    End Sub
    Private Sub Dailymail()
        On Error Resume Next
        Process.Start("www.Dailymail.co.uk")
        speak("Daily mail")
        HideMe()
    End Sub
    Private Sub DiplyUK()
        On Error Resume Next
        Process.Start("www.Diply.com")
        speak("Diply")
        HideMe()
    End Sub
    Private Sub EbayUK()
        On Error Resume Next
        Process.Start("www.Ebay.co.uk ")
        speak("Ebay ")
        HideMe()
    End Sub
    ''' <summary>
    ''' The country is spoken as great britain, while the host ends in .co.uk.
    ''' </summary>
    Private Sub GoogleUK()
        On Error Resume Next
        Process.Start("www.Google.co.uk ")
        speak("Google, great britain ")
        HideMe()
    End Sub
    Private Sub Rightmove()
        On Error Resume Next
        Process.Start("www.Rightmove.co.uk")
        speak("Rightmove ")
        HideMe()
    End Sub
    Private Sub Guardian()
        On Error Resume Next
        Process.Start("www.Theguardian.com")
        speak("the guardian")
        HideMe()
    End Sub
    Private Sub LADbibleUK()
        On Error Resume Next
        Process.Start("www.Theladbible.com")
        speak(" lad bible")
        HideMe()
    End Sub
    Private Sub SportBible()
        On Error Resume Next
        Process.Start("www.Thesportbible.com")
        speak("The sport bible")
        HideMe()
    End Sub
    ''' <summary>
    ''' The spoken text spells out the dot as the word dot.
    ''' </summary>
    Private Sub GovUK()
        On Error Resume Next
        Process.Start("www.gov.uk")
        speak("gov dot uk")
        HideMe()
    End Sub

    Private Sub PicEbayAU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEbayAU.Click
        ebayAU()
    End Sub

    ''' <summary>
    ''' PicGoogleAU forwards to GoogleAustralia; the two names differ, so search by the call.
    ''' </summary>
    Private Sub PicGoogleAU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGoogleAU.Click
        GoogleAustralia()
    End Sub

    Private Sub PicAmazonCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAmazonCA.Click
        AmazonCA()
    End Sub

    Private Sub PicEbayCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEbayCA.Click
        EbayCA()
    End Sub

    Private Sub PicGoogleCa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGoogleCa.Click
        GoogleCanada()
    End Sub

    ''' <summary>
    ''' PicWeatherUS calls Weather, which has no country tag in its name.
    ''' </summary>
    Private Sub PicWeatherUS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicWeatherUS.Click
        Weather()
    End Sub

    Private Sub PicAmazonUK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAmazonUK.Click
        AmazonUK()
    End Sub

    Private Sub PicBBCuk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBBCuk.Click
        BBC()
    End Sub

    Private Sub PicBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBt.Click
        Bt()
    End Sub

    Private Sub PicDailyMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDailyMail.Click
        Dailymail()
    End Sub

    Private Sub PicDiplyUK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDiplyUK.Click
        DiplyUK()
    End Sub

    Private Sub PicEbayUK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEbayUK.Click
        EbayUK()
    End Sub

    Private Sub PicGoogleUK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGoogleUK.Click
        GoogleUK()
    End Sub

    Private Sub PicRightMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicRightMove.Click
        Rightmove()
    End Sub

    ''' <summary>
    ''' Forwards to Guardian rather than TheGuardian, although both open the same site.
    ''' </summary>
    Private Sub PicGuardian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGuardian.Click
        Guardian()
    End Sub


    Private Sub PicLADbibleUK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicLADbibleUK.Click
        LADbibleUK()
    End Sub

    Private Sub PicSportBible_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSportBible.Click
        SportBible()
    End Sub

    Private Sub PicGovUK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGovUK.Click
        GovUK()
    End Sub
    ''' <summary>
    ''' Called from PicGoogleHK. The host is google.hk, while the spoken name says china.
    ''' </summary>
    Private Sub googleChina()
        On Error Resume Next
        Process.Start("www.google.hk")
        speak("google china")
        HideMe()
    End Sub

    ''' <summary>
    ''' The menu closes when an item is clicked, so Show brings ContextSpeech back for the next
    ''' choice after the spoken help.
    ''' </summary>
    Private Sub ToolStripReadToMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripReadToMe.Click
        speak("when you say, read 2 me.  any text that may be on the windows clipboard will be red to you")
        ContextSpeech.Show()
    End Sub

    ''' <summary>
    ''' ToolStripMyPC.Click is also handled by ToolStripMyPC_Click_1, so both handlers run on every
    ''' click of this item.
    ''' </summary>
    Private Sub ToolStripmyPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMyPC.Click
        speak("when you say, my PC, or, my computer, the my PC window, will open")
        ContextSpeech.Show()
    End Sub
    ''' <summary>
    ''' The label acts as a button by passing its click to playNoSound.
    ''' </summary>
    Private Sub lblQuietMusic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuietMusic.Click
        playNoSound()
    End Sub

    Private Sub picMyPC_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMyPC.MouseUp

    End Sub

    Private Sub ToolStripMyPC_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMyPC.Click

    End Sub

    Private Sub ToolStripMyDesktop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        speak("when you say, my desktop, the windows desktop will clear.")
        ContextSpeech.Show()
    End Sub

    ''' <summary>
    ''' The picture handlers from here through PicTelegraaf each forward to one of the site methods
    ''' that follow them.
    ''' </summary>
    Private Sub PicAbnamro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAbnamro.Click
        Abnamro()
    End Sub

    Private Sub PicAd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAd.Click
        Ad()
    End Sub

    Private Sub PicBol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBol.Click
        Bol()
    End Sub

    Private Sub PicDiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDiply.Click
        diply()
    End Sub

    Private Sub PicGoogleNL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGoogleNL.Click
        googleNetherlands()
    End Sub

    Private Sub PicIng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicIng.Click
        Ing()
    End Sub

    Private Sub PicMarktplaats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicMarktplaats.Click
        Marktplaats()
    End Sub

    Private Sub PicNos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicNos.Click
        Nos()
    End Sub

    Private Sub PicNu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicNu.Click
        Nu()
    End Sub

    Private Sub PicOffice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicOffice.Click
        Office()
    End Sub

    Private Sub PicRabobank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicRabobank.Click
        Rabobank()
    End Sub

    Private Sub PicTelegraaf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicTelegraaf.Click
        Telegraaf()
    End Sub

    ''' <summary>
    ''' Called from PicTelegraaf, and it follows the same open, speak, hide order as the rest.
    ''' </summary>
    Private Sub Telegraaf()
        On Error Resume Next
        Process.Start("www.Telegraaf.nl")
        speak("Telegraaf")
        HideMe()
    End Sub

    Private Sub Rabobank()
        On Error Resume Next
        Process.Start("www.Rabobank.nl")
        speak("Rabobank")
        HideMe()
    End Sub
    ''' <summary>
    ''' Opens a .com address, unlike most of its .nl neighbours.
    ''' </summary>
    Private Sub Office()
        On Error Resume Next
        Process.Start("www.Office.com")
        speak("Office")
        HideMe()
    End Sub

    Private Sub Nu()
        On Error Resume Next

        Process.Start("www.Nu.nl")
        speak("new")
        HideMe()
    End Sub
    ''' <summary>
    ''' The letters are spaced in the spoken text, the same form used for C N N and B T.
    ''' </summary>
    Private Sub Nos()
        On Error Resume Next
        Process.Start("www.Nos.nl")
        speak("N O S")
        HideMe()
    End Sub
    Private Sub Marktplaats()
        On Error Resume Next
        Process.Start("www.Marktplaats.nl")
        speak("Marktplaats")
        HideMe()
    End Sub
    ''' <summary>
    ''' Called from PicGoogleNL and uses the google, comma, country form of the spoken name.
    ''' </summary>
    Private Sub googleNetherlands()
        On Error Resume Next
        Process.Start("www.google.nl")
        speak("google, netherlands")
        HideMe()
    End Sub
    Private Sub Ing()
        On Error Resume Next
        Process.Start("www.Ing.nl")
        speak("Ing")
        HideMe()
    End Sub
    ''' <summary>
    ''' Opens a .com address although its picture sits with the .nl sites.
    ''' </summary>
    Private Sub Bol()
        On Error Resume Next
        Process.Start("www.Bol.com")
        speak("Bol")
        HideMe()
    End Sub
    Private Sub Ad()
        On Error Resume Next
        Process.Start("www.Ad.nl")
        speak("Ad")
        HideMe()
    End Sub
    ''' <summary>
    ''' The spoken name matches the host name without its suffix.
    ''' </summary>
    Private Sub Abnamro()
        On Error Resume Next
        Process.Start("www.Abnamro.nl")
        speak("Abnamro")
        HideMe()
    End Sub

    ''' <summary>
    ''' The menu item only forwards to GOworld.
    ''' </summary>
    Private Sub ToolStripGoWorld_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripGoWorld.Click
        GOworld()

    End Sub

    ''' <summary>
    ''' Spoken by every PicOpen slot that has no site assigned, in place of opening a page.
    ''' </summary>
    Private Sub Reserved()
        ' Unlike the site methods, Reserved has no error trap and does not call HideMe, so the
        ' form stays on screen after the notice.
        speak("free space")
    End Sub


    ''' <summary>
    ''' Handled on MouseUp rather than Click because only MouseEventArgs carries the button. Only a
    ''' left release speaks. The Right case is empty, and any other button falls through with no
    ''' action.
    ''' </summary>
    Private Sub PicOpen1CH_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen1CH.MouseUp
        On Error Resume Next
        ' At MouseUp, e.Button holds the button that was released, so releasing the middle or a
        ' side button matches neither case.
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Reserved()
            Case Windows.Forms.MouseButtons.Right
        End Select

    End Sub

    ''' <summary>
    ''' PicGoogleHK forwards to googleChina.
    ''' </summary>
    Private Sub PicGoogleHK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicGoogleHK.Click
        googleChina()
    End Sub

    ''' <summary>
    ''' Same empty-slot handler as PicOpen1CH. A site would be attached by replacing the Reserved
    ''' call in the Left case.
    ''' </summary>
    Private Sub PicOpen1JP_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen1JP.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Reserved()
            Case Windows.Forms.MouseButtons.Right
        End Select

    End Sub

    ''' <summary>
    ''' Second JP slot. A left release speaks the free-space notice and nothing opens.
    ''' </summary>
    Private Sub PicOpen2JP_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen2JP.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Reserved()
            Case Windows.Forms.MouseButtons.Right
        End Select
    End Sub

    ''' <summary>
    ''' First IN slot. Because of On Error Resume Next, a failure inside Reserved is ignored and the
    ''' handler simply returns.
    ''' </summary>
    Private Sub PicOpen1IN_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen1IN.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Reserved()
            Case Windows.Forms.MouseButtons.Right
        End Select
    End Sub

    ''' <summary>
    ''' Second IN slot, with the same Left and empty Right cases as the other empty slots.
    ''' </summary>
    Private Sub PicOpen2IN_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen2IN.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Reserved()
            Case Windows.Forms.MouseButtons.Right
        End Select
    End Sub

    ''' <summary>
    ''' First GR slot. Giving it a site means changing only this handler, since Reserved is shared
    ''' by every empty slot.
    ''' </summary>
    Private Sub PicOpen1GR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen1GR.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Reserved()
            Case Windows.Forms.MouseButtons.Right
        End Select
    End Sub

    ''' <summary>
    ''' Second GR slot, which behaves like the other PicOpen handlers.
    ''' </summary>
    Private Sub PicOpen2GR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen2GR.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Reserved()
            Case Windows.Forms.MouseButtons.Right
        End Select
    End Sub

    ''' <summary>
    ''' First FR slot. A right release reaches the empty Right case, so it does nothing.
    ''' </summary>
    Private Sub PicOpen1FR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen1FR.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Reserved()
            Case Windows.Forms.MouseButtons.Right
        End Select
    End Sub

    ''' <summary>
    ''' Second FR slot. Like all the empty slots, it leaves the form visible after speaking.
    ''' </summary>
    Private Sub PicOpen2FR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicOpen2FR.MouseUp
        On Error Resume Next
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                Reserved()
            Case Windows.Forms.MouseButtons.Right
        End Select
    End Sub

End Class
