' Switches the form between country views and opens web sites when their logos are clicked. A GO
' routine checks and sets CountryBusy, calls QuietBoth and speak, and hides every country's logos
' through AllNo. It then calls one country's Yes routine and passes a one-letter country code to
' WriteMe. A Yes routine shows that country's picture boxes one at a time at CountryTop, with a
' Sleep(delay) and DoEvents after each. A No routine only clears Visible, which is why each Yes
' routine sets Top again before showing a box. Each site click hands a www address to
' Process.Start, gives a speakable name to speak, then calls HideMe.
Option Explicit On
Imports System.Speech.Synthesis
Imports System.IO.Path
Imports System.Math
Imports System.IO
Imports WMPLib
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    '* File Name: Main.vb
    '* Purpose: Main Form

    '=================================Speaking about ITALY=======================================
    Private Sub ItalyNo()
        ' Only Visible is cleared here; Top keeps whatever value was last set, so a box stays
        ' where it was placed until a reveal routine moves it again.
        PicAmazonIT.Visible = False
        PicCorriereIT.Visible = False
        PicEbayIT.Visible = False
        PicGazzettaIT.Visible = False
        PicGoogleIT.Visible = False
        PicLiberoIT.Visible = False
        PicPosteIT.Visible = False
        PicRepubblicaIT.Visible = False
        PicSubitoIT.Visible = False
        PicUnicreditIT.Visible = False
        PicOpen1IT.Visible = False
        PicOpen2IT.Visible = False
    End Sub

    '=================================Speaking about SPAIN=======================================
    Private Sub SpainYes()
        ' The sound call and a message pump come before ShowMe and the label change. Each of the
        ' twelve logos then gets its Top before it turns visible, so it first appears already at
        ' CountryTop.
        playspain()
        Application.DoEvents()
        ShowMe()
        lblCountry.Text = "Spain"
        PicAbcES.Top = CountryTop
        PicAbcES.Visible = True

        ' Every logo is followed by Sleep(delay) and then DoEvents, so the row builds up one box
        ' at a time and pending messages are handled between steps. Twelve pauses make the whole
        ' reveal last 12 × delay, for example 1200 when delay is 100.
        Sleep(delay)
        Application.DoEvents()

        PicAmazonES.Top = CountryTop
        PicAmazonES.Visible = True

        Sleep(delay)
        Application.DoEvents()

        PicAsES.Top = CountryTop
        PicAsES.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicEbayES.Top = CountryTop
        PicEbayES.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicElCorteInglesES.Top = CountryTop
        PicElCorteInglesES.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicElmundoES.Top = CountryTop
        PicElmundoES.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicElpaisES.Top = CountryTop
        PicElpaisES.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicGoogleES.Top = CountryTop
        PicGoogleES.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicMarcaES.Top = CountryTop
        PicMarcaES.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicMilanunciosES.Top = CountryTop
        PicMilanunciosES.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicOpen1ES.Top = CountryTop
        PicOpen1ES.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicOpen2ES.Top = CountryTop
        PicOpen2ES.Visible = True

        ' The pause after the last logo still runs, so SpainYes returns only after the twelfth
        ' delay and its message pump.
        Sleep(delay)
        Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Works on the same twelve boxes as SpainYes but touches only Visible. SpainYes resets each
    ''' Top anyway, so hiding here need not restore positions.
    ''' </summary>
    Private Sub SpainNo()
        PicAbcES.Visible = False
        PicAmazonES.Visible = False
        PicAsES.Visible = False
        PicEbayES.Visible = False
        PicElCorteInglesES.Visible = False
        PicElmundoES.Visible = False
        PicElpaisES.Visible = False
        PicGoogleES.Visible = False
        PicMarcaES.Visible = False
        PicMilanunciosES.Visible = False
        PicOpen1ES.Visible = False
        PicOpen2ES.Visible = False
    End Sub

    '=================================Speaking about BRAZIL=======================================
    Private Sub BrazilYes()
        ' Same reveal pattern as SpainYes, using the twelve Brazil boxes. The blank lines are
        ' placed differently, but each logo is still followed by exactly one Sleep(delay) and
        ' DoEvents, twelve in all.
        playBrazil()
        Application.DoEvents()
        ShowMe()
        lblCountry.Text = "Brazil"
        PicAbrilBR.Top = CountryTop
        PicAbrilBR.Visible = True

        Sleep(delay)
        Application.DoEvents()

        PicAmericanasBR.Top = CountryTop
        PicAmericanasBR.Visible = True
        Sleep(delay)
        Application.DoEvents()
        PicCaixaBR.Top = CountryTop
        PicCaixaBR.Visible = True

        Sleep(delay)
        Application.DoEvents()

        PicFatosdesconhecidosBR.Top = CountryTop
        PicFatosdesconhecidosBR.Visible = True
        Sleep(delay)
        Application.DoEvents()
        PicGloboBR.Top = CountryTop
        PicGloboBR.Visible = True

        Sleep(delay)
        Application.DoEvents()

        PicGoogleBR.Top = CountryTop
        PicGoogleBR.Visible = True
        Sleep(delay)
        Application.DoEvents()
        PicMercadolivreBR.Top = CountryTop
        PicMercadolivreBR.Visible = True

        Sleep(delay)
        Application.DoEvents()

        PicOlxBR.Top = CountryTop
        PicOlxBR.Visible = True
        Sleep(delay)
        Application.DoEvents()
        PicReclameaquiBR.Top = CountryTop
        PicReclameaquiBR.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicUolBR.Top = CountryTop
        PicUolBR.Visible = True
        Sleep(delay)
        Application.DoEvents()

        PicOpen1BR.Top = CountryTop
        PicOpen1BR.Visible = True
        Sleep(delay)
        Application.DoEvents()
        PicOpen2BR.Top = CountryTop
        PicOpen2BR.Visible = True

        Sleep(delay)
        Application.DoEvents()

    End Sub
    ''' <summary>
    ''' This list must name every box that BrazilYes shows. A box added there but left out here
    ''' would stay visible after AllNo switches to another country.
    ''' </summary>
    Private Sub BrazilNo()
        PicAbrilBR.Visible = False
        PicAmericanasBR.Visible = False
        PicCaixaBR.Visible = False
        PicFatosdesconhecidosBR.Visible = False
        PicGloboBR.Visible = False
        PicGoogleBR.Visible = False
        PicMercadolivreBR.Visible = False
        PicOlxBR.Visible = False
        PicReclameaquiBR.Visible = False
        PicUolBR.Visible = False
        PicOpen1BR.Visible = False
        PicOpen2BR.Visible = False
    End Sub

    '=================================Speaking about MEXICO=======================================

    Private Sub MexicoYes()
        ' Same sequence for Mexico: sound, message pump, ShowMe, label, then twelve logos, each
        ' followed by one pause and one message pump.
        playmexico()
        Application.DoEvents()
        ShowMe()
        lblCountry.Text = "Mexico"
        PicAmazonMX.Top = CountryTop
        PicAmazonMX.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicDebateMX.Top = CountryTop
        PicDebateMX.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicEluniversalMX.Top = CountryTop
        PicEluniversalMX.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicGoogleMX.Top = CountryTop
        PicGoogleMX.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicLinioMX.Top = CountryTop
        PicLinioMX.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicMercadolibreMX.Top = CountryTop
        PicMercadolibreMX.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicReimageplusMX.Top = CountryTop
        PicReimageplusMX.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicSegundamanoMX.Top = CountryTop
        PicSegundamanoMX.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicSopitasMX.Top = CountryTop
        PicSopitasMX.Visible = True

        Sleep(delay)
        Application.DoEvents()

        PicUnamMX.Top = CountryTop
        PicUnamMX.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicOpen1MX.Top = CountryTop
        PicOpen1MX.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicOpen2MX.Top = CountryTop
        PicOpen2MX.Visible = True

        Sleep(delay)
        Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Hides exactly the twelve boxes that MexicoYes reveals, including the two Open boxes.
    ''' </summary>
    Private Sub MexicoNo()
        PicAmazonMX.Visible = False
        PicDebateMX.Visible = False
        PicEluniversalMX.Visible = False
        PicGoogleMX.Visible = False
        PicLinioMX.Visible = False
        PicMercadolibreMX.Visible = False
        PicReimageplusMX.Visible = False
        PicSegundamanoMX.Visible = False
        PicSopitasMX.Visible = False
        PicUnamMX.Visible = False
        PicOpen1MX.Visible = False
        PicOpen2MX.Visible = False
    End Sub

    '=================================Speaking about RUSSIA=======================================
    Private Sub RussiaYes()
        playRussia()
        Application.DoEvents()
        ShowMe()
        lblCountry.Text = "Russia"
        PicAliexpressR.Top = CountryTop
        PicAliexpressR.Visible = True
        ' The Russia reveal has an extra DoEvents here, so the first logo gets a message pump both
        ' before and after its pause.
        Application.DoEvents()
        Sleep(delay)
        Application.DoEvents()
        PicAvitoR.Top = CountryTop
        PicAvitoR.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicGoogleR.Top = CountryTop
        PicGoogleR.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicLivejournalR.Top = CountryTop
        PicLivejournalR.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicMailR.Top = CountryTop
        PicMailR.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicOkR.Top = CountryTop
        PicOkR.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicRamblerR.Top = CountryTop
        PicRamblerR.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicSberbankR.Top = CountryTop
        PicSberbankR.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicYandexR.Top = CountryTop
        PicYandexR.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicVkR.Top = CountryTop
        PicVkR.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicOpen1RU.Top = CountryTop
        PicOpen1RU.Visible = True

        Sleep(delay)
        Application.DoEvents()
        PicOpen2RU.Top = CountryTop
        PicOpen2RU.Visible = True

        ' The final Sleep(delay) has no DoEvents after it, unlike the Spain, Brazil and Mexico
        ' routines. Events queued during this last pause wait for the next message processing.
        Sleep(delay)
    End Sub
    ''' <summary>
    ''' Hides the twelve Russia boxes. The two Open boxes use the RU suffix while the others end in
    ''' R, so the list has to be kept in step with RussiaYes by hand.
    ''' </summary>
    Private Sub RussiaNo()
        PicAliexpressR.Visible = False
        PicAvitoR.Visible = False
        PicGoogleR.Visible = False
        PicLivejournalR.Visible = False
        PicMailR.Visible = False
        PicOkR.Visible = False
        PicRamblerR.Visible = False
        PicSberbankR.Visible = False
        PicYandexR.Visible = False
        PicVkR.Visible = False
        PicOpen1RU.Visible = False
        PicOpen2RU.Visible = False
    End Sub
    ''' <summary>
    ''' This three-step pattern repeats for every site below. Because of On Error Resume Next, a
    ''' failing Process.Start falls through, so the name is still passed to speak and HideMe still
    ''' runs.
    ''' </summary>
    Private Sub facebook()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.facebook.com")
        speak("face book")
        HideMe()

    End Sub
    ''' <summary>
    ''' Like the other short handlers, this one only forwards to the named routine, so the routine
    ''' itself needs no sender or event arguments.
    ''' </summary>
    Private Sub picFaceBook_Click(sender As Object, e As EventArgs) Handles picFaceBook.Click
        facebook()
    End Sub
    Private Sub reddit()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.reddit.com")
        speak("reddit")
        HideMe()
    End Sub
    Private Sub PicReddit_Click(sender As Object, e As EventArgs) Handles PicReddit.Click
        reddit()
    End Sub
    Private Sub twitter()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.twitter.com")
        speak("twitter")
        HideMe()

    End Sub
    Private Sub picTwitter_Click(sender As Object, e As EventArgs) Handles picTwitter.Click
        twitter()
    End Sub
    Private Sub linkedin()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.LinkedIn.com")
        speak("Linked In")
        HideMe()

    End Sub
    Private Sub picLinkedIn_Click(sender As Object, e As EventArgs) Handles picLinkedIn.Click
        linkedin()
    End Sub
    Private Sub netflix()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Netflix.com")
        speak("Netflix")
        HideMe()

    End Sub
    Private Sub PicNetflix_Click(sender As Object, e As EventArgs) Handles PicNetflix.Click
        netflix()
    End Sub

    Private Sub ask()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Ask.com")
        speak("Ask")
        HideMe()

    End Sub
    Private Sub picAsk_Click(sender As Object, e As EventArgs) Handles picAsk.Click
        ask()
    End Sub

    Private Sub ebay()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Ebay.com")
        speak("Ebay")
        HideMe()

    End Sub
    Private Sub picEbay_Click(sender As Object, e As EventArgs) Handles picEbay.Click
        ebay()
    End Sub
    Private Sub pinterest()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Pinterest.com")
        speak("Pinterest")
        HideMe()

    End Sub
    Private Sub picPinterest_Click(sender As Object, e As EventArgs) Handles picPinterest.Click
        pinterest()
    End Sub

    Private Sub MSN()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.MSN.com")
        ' The text passed to speak is written with its letters separated by spaces, as in M S N,
        ' rather than copied from the address.
        speak("M S N")
        HideMe()

    End Sub
    Private Sub picMSN_Click(sender As Object, e As EventArgs) Handles picMSN.Click
        MSN()
    End Sub
    Private Sub microsoft()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.microsoft.com")
        speak("microsoft")
        HideMe()
    End Sub
    Private Sub picMicrosoft_Click(sender As Object, e As EventArgs) Handles picMicrosoft.Click
        microsoft()
    End Sub
    ''' <summary>
    ''' From here on, many handlers carry the open, speak and hide steps inline instead of calling a
    ''' separate routine. The steps and their order are the same either way.
    ''' </summary>
    Private Sub picBaidu_Click(sender As Object, e As EventArgs) Handles picBaidu.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Baidu.com")
        speak("Baidu")
        HideMe()
    End Sub
    Private Sub pic360CH_Click(sender As Object, e As EventArgs) Handles pic360CH.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.360.com")
        speak("3 60")
        HideMe()
    End Sub

    Private Sub picWeiboCH_Click(sender As Object, e As EventArgs) Handles picWeiboCH.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Weibo.com")
        speak("weibo")
        HideMe()
    End Sub
    Private Sub picSohuCH_Click(sender As Object, e As EventArgs) Handles picSohuCH.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Sohu.com")
        speak("Sohu")
        HideMe()
    End Sub
    Private Sub picTmallCH_Click(sender As Object, e As EventArgs) Handles picTmallCH.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Tmall.com")
        speak("T mall")
        HideMe()
    End Sub
    ''' <summary>
    ''' Visual Basic identifiers are not case-sensitive, so picQQ in the Handles clause and the
    ''' picQq in the Sub name refer to the same control spelling regardless of case.
    ''' </summary>
    Private Sub picQq_Click(sender As Object, e As EventArgs) Handles picQQ.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Qq.com")
        speak("Q Q")
        HideMe()

    End Sub


    Private Sub picSina_Click(sender As Object, e As EventArgs) Handles picSina.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Sina.com")
        speak("Sina")
        HideMe()
    End Sub
    Private Sub picHaoSouCH_Click(sender As Object, e As EventArgs) Handles picHaoSouCH.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.HaoSou.com")
        speak("Haosou")
        HideMe()
    End Sub
    Private Sub picTaoBao_Click(sender As Object, e As EventArgs) Handles picTaoBao.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.TaoBao.com")
        speak("Tao Bao")
        HideMe()
    End Sub
    Private Sub picGmwCH_Click(sender As Object, e As EventArgs) Handles picGmwCH.Click
        On Error Resume Next
        ' The domain here ends in .cn. Process.Start gets the string exactly as written, and
        ' nothing is appended to it.
        System.Diagnostics.Process.Start("www.Gmw.cn")
        speak("G M W")
        HideMe()
    End Sub

    Private Sub picFlipKart_Click(sender As Object, e As EventArgs) Handles picFlipKart.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.FlipKart.com")
        speak("Flip cart ")
        HideMe()

    End Sub

    ''' <summary>
    ''' The Sub's name does not need to match the control; the Handles clause alone binds this
    ''' routine to the Click of PichdfcBank.
    ''' </summary>
    Private Sub picHDFCbank_Click(sender As Object, e As EventArgs) Handles PichdfcBank.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.HDFCBANK.com")
        speak("HDFC BANK ")
        HideMe()

    End Sub

    ''' <summary>
    ''' Country-specific routines such as this one differ from the generic ones only in the domain
    ''' and in the phrase for speak, which adds the country after a comma.
    ''' </summary>
    Private Sub amazonIndia()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Amazon.in")
        speak("amazon, India")
        HideMe()

    End Sub
    Private Sub PicAmazonIN_Click(sender As Object, e As EventArgs) Handles PicAmazonIN.Click
        amazonIndia()

    End Sub
    Private Sub PicIndiaTimes_Click(sender As Object, e As EventArgs) Handles PicIndiaTimes.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.IndiaTimes.com")
        speak("India Times")
        HideMe()

    End Sub
    Private Sub googleIndia()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Google.co.in")
        speak("google, india")
        HideMe()

    End Sub
    Private Sub PicGoogleIN_Click(sender As Object, e As EventArgs) Handles PicGoogleIN.Click
        googleIndia()
    End Sub
    Private Sub PicStackOverflowIN_Click(sender As Object, e As EventArgs) Handles PicStackOverflowIN.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.stackoverflow.com")
        speak("stack overflow")
        HideMe()
    End Sub
    Private Sub PicOnlineSBI_Click(sender As Object, e As EventArgs) Handles PicOnlineSBI.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.OnlineSBI.com")
        speak("online SBI")
        HideMe()
    End Sub
    Private Sub PicpayTM_Click(sender As Object, e As EventArgs) Handles PicpayTM.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.payTM.com")
        speak("pay TM")
        HideMe()
    End Sub
    Private Sub PicIciciBankIN_Click(sender As Object, e As EventArgs) Handles PicIciciBankIN.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.icicibank.com")
        speak("ICICI bank ")
        HideMe()
    End Sub

    Private Sub PicSnapDeal_Click(sender As Object, e As EventArgs) Handles PicSnapDeal.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.snapDeal.com")
        speak("snapdeal ")
        HideMe()

    End Sub
    Private Sub amazonJapan()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.amazon.co.jp")
        speak("amazon, japan")
        HideMe()

    End Sub
    Private Sub PicAmazonJap_Click(sender As Object, e As EventArgs) Handles PicAmazonJap.Click
        amazonJapan()

    End Sub
    Private Sub PicAmebloJ_Click(sender As Object, e As EventArgs) Handles PicAmebloJ.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Ameblo.jp")
        speak("ameba")
        HideMe()

    End Sub
    Private Sub PicDMMj_Click(sender As Object, e As EventArgs) Handles PicDMMj.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Dmm.co.jp")
        speak("D M M")
        HideMe()

    End Sub
    Private Sub PicFC2j_Click(sender As Object, e As EventArgs) Handles PicFC2j.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Fc2.com")
        speak("F C 2")
        HideMe()

    End Sub
    Private Sub googleJapan()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.google.co.jp")
        speak("google, japan")
        HideMe()

    End Sub
    Private Sub PicGoogleJ_Click(sender As Object, e As EventArgs) Handles PicGoogleJ.Click
        googleJapan()

    End Sub
    Private Sub PicNicovideoJ_Click(sender As Object, e As EventArgs) Handles PicNicovideoJ.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Nicovideo.jp")
        speak("Nico video")
        HideMe()

    End Sub
    Private Sub PicKakakuJ_Click(sender As Object, e As EventArgs) Handles PicKakakuJ.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Kakaku.com")
        speak("Kakaku")
        HideMe()

    End Sub
    Private Sub PicLiveDoorJ_Click(sender As Object, e As EventArgs) Handles PicLiveDoorJ.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Livedoor.jp ")
        speak("live door")
        HideMe()

    End Sub
    Private Sub PicRakutenJ_Click(sender As Object, e As EventArgs) Handles PicRakutenJ.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Rakuten.co.jp")
        ' The phrase for speak is spelled out by sound, "raa ku ten", rather than copied from the
        ' domain.
        speak("raa ku ten")
        HideMe()

    End Sub
    Private Sub PicYahooJapan_Click(sender As Object, e As EventArgs) Handles PicYahooJapan.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Yahoo.co.jp")
        speak("yahoo, japan")
        HideMe()

    End Sub
    Private Sub amazonGermany()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Amazon.de")
        speak("amazon, germany")
        HideMe()

    End Sub
    Private Sub PicAmazonGer_Click(sender As Object, e As EventArgs) Handles PicAmazonGer.Click
        amazonGermany()

    End Sub
    Private Sub PicBildGer_Click(sender As Object, e As EventArgs) Handles PicBildGer.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Bild.de")
        speak("Bild")
        HideMe()

    End Sub
    Private Sub PicChipGer_Click(sender As Object, e As EventArgs) Handles PicChipGer.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Chip.de")
        speak("Chip")
        HideMe()

    End Sub
    Private Sub ebayGermany()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Ebay.de")
        speak("ebay, germany")
        HideMe()

    End Sub
    Private Sub PicEbayGer_Click(sender As Object, e As EventArgs) Handles PicEbayGer.Click
        ebayGermany()

    End Sub
    Private Sub PicGmxGer_Click(sender As Object, e As EventArgs) Handles PicGmxGer.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Gmx.net")
        speak("G M X")
        HideMe()

    End Sub
    ''' <summary>
    ''' Same three steps as googleGermany, with the .co.uk domain and its own spoken phrase.
    ''' </summary>
    Private Sub googleGreatBritain()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.google.co.uk")
        speak("google, great britain")
        HideMe()

    End Sub
    Private Sub googleGermany()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Google.de")
        speak("google, germany")
        HideMe()

    End Sub
    Private Sub PicGoogleGer_Click(sender As Object, e As EventArgs) Handles PicGoogleGer.Click
        googleGermany()

    End Sub
    Private Sub PicMobileGer_Click(sender As Object, e As EventArgs) Handles PicMobileGer.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Mobile.de")
        speak("Mobile")
        HideMe()

    End Sub
    Private Sub PicSpiegelGer_Click(sender As Object, e As EventArgs) Handles PicSpiegelGer.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Spiegel.de")
        speak("Spiegel")
        HideMe()

    End Sub
    Private Sub PicTonlineGer_Click(sender As Object, e As EventArgs) Handles PicTonlineGer.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.T-online.de")
        speak("T online")
        HideMe()

    End Sub
    Private Sub PicWebGer_Click(sender As Object, e As EventArgs) Handles PicWebGer.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Web.de")
        speak("Web")
        HideMe()

    End Sub
    Private Sub amazonFrance()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Amazon.fr")
        speak("amazon, france")
        HideMe()

    End Sub
    Private Sub PicAmazonFR_Click(sender As Object, e As EventArgs) Handles PicAmazonFR.Click
        amazonFrance()

    End Sub
    Private Sub PicBuzzFilFR_Click(sender As Object, e As EventArgs) Handles PicBuzzFilFR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Buzzfil.net")
        speak("Buzz Fil")
        HideMe()

    End Sub
    Private Sub PicCdiscountFR_Click(sender As Object, e As EventArgs) Handles PicCdiscountFR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Cdiscount.com")
        speak("C discount")
        HideMe()

    End Sub
    Private Sub ebayFrance()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Ebay.fr")
        speak("ebay, France")
        HideMe()

    End Sub
    ''' <summary>
    ''' ebayJapan and ebayIndia repeat the ebayFrance steps with the .co.jp and .in domains.
    ''' </summary>
    Private Sub ebayJapan()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Ebay.co.jp")
        speak("ebay, japan")
        HideMe()

    End Sub
    Private Sub ebayIndia()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Ebay.in")
        speak("ebay, india")
        HideMe()

    End Sub
    Private Sub PicEbayFR_Click(sender As Object, e As EventArgs) Handles PicEbayFR.Click
        ebayFrance()

    End Sub
    Private Sub PicFreeFR_Click(sender As Object, e As EventArgs) Handles PicFreeFR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Free.fr")
        speak("Free")
        HideMe()

    End Sub
    Private Sub googleFrance()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Google.fr")
        speak("google, france")
        HideMe()

    End Sub
    Private Sub PicGoogleFR_Click(sender As Object, e As EventArgs) Handles PicGoogleFR.Click
        googleFrance()

    End Sub
    Private Sub PicLebonCoinFR_Click(sender As Object, e As EventArgs) Handles PicLebonCoinFR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Leboncoin.fr")
        speak("Leboncoin")
        HideMe()

    End Sub
    Private Sub PicOrangeFR_Click(sender As Object, e As EventArgs) Handles PicOrangeFR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.orange.fr")
        speak("orange")
        HideMe()

    End Sub
    Private Sub PicSfrFR_Click(sender As Object, e As EventArgs) Handles PicSfrFR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.Sfr.fr")
        speak("S F R")
        HideMe()

    End Sub
    ''' <summary>
    ''' Bound to PicCreditAgricoleFR and opens credit-agricole.fr.
    ''' </summary>
    Private Sub PicCreditAgricoleFR_Click(sender As Object, e As EventArgs) Handles PicCreditAgricoleFR.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("www.credit-agricole.fr")
        speak("credit agricole")
        HideMe()

    End Sub

    ''' <summary>
    ''' Places the menu at screen coordinates built from the form's position plus a point three
    ''' quarters across and 55 percent down PicEarth. For example, with Me.Left 100, PicEarth.Left
    ''' 20 and Width 200, x = 100 + 20 + 150 = 270; with Me.Top 50, PicEarth.Top 10 and Height 200,
    ''' y = 50 + 10 + 110 = 170.
    ''' </summary>
    Private Sub ContextCountryShow()
        ContextCountries.Show(Me.Left + PicEarth.Left + PicEarth.Width * 0.75, Me.Top + PicEarth.Top + PicEarth.Height * 0.55)
    End Sub

    ' ==================     all countries No procedure      ========================
    Private Sub AllNo()
        ' Every GO routine calls AllNo, so ClearTextTimer is enabled again on every country change.
        ClearTextTimer.Enabled = True
        ' Hides all seventeen country sets no matter which one was showing, so a caller needs no
        ' record of the previous country.
        AntarcticaNo()
        AustraliaNo()
        BrazilNo()
        CanadaNo()
        chinaNo()
        indiaNo()
        JapanNo()
        GermanyNo()
        GreatBritainNo()
        FranceNo()
        ItalyNo()
        MexicoNo()
        NetherlandsNo()
        NigeriaNo()
        RussiaNo()
        SpainNo()
        USANo()

    End Sub

    ' ==================    Quiet both speaking and music     ========================
    Private Sub QuietBoth()
        ' Each GO routine calls this just before its greeting, so StopSpeaking and playNoSound
        ' both run ahead of the new speak call.
        StopSpeaking()
        playNoSound()

    End Sub

    ' ==================  USA procedure      ========================

    ' True while a GO routine runs. Its DoEvents calls let a click or a spoken command start
    ' another country meanwhile; that pick is dropped, so the logos and the saved code stay
    ' those of the country being shown.
    Dim CountryBusy As Boolean

    Private Sub GOworld()
        ' On Error Resume Next keeps the routine running past any failing step, so CountryBusy =
        ' False at the end is still reached. If that line were skipped, the flag would stay True
        ' and every later GO call would exit at once.
        On Error Resume Next
        If CountryBusy Then Exit Sub
        ' The flag is set before the first DoEvents below, so a pick that arrives during the pause
        ' or the reveal finds it already True.
        CountryBusy = True

        ' The steps run in this order: rotate, quiet sound, greet, hide every country, show the
        ' form if needed, pause, then reveal. Hiding before the pause means the previous country's
        ' logos are already gone while it lasts.
        RotateEarth()
        QuietBoth()
        speak("Welcome to go world. hello to all earthlings.")
        TextBox.Text = "Hello to all earthlings."
        Me.AllNo()
        ' ShowMe is called here only when swShowMe holds "n"; any other value skips the call.
        ' Every Yes routine shown calls ShowMe again on its own.
        If swShowMe = "n" Then ShowMe()
        ' A fixed pause of 1000 before the reveal; GObrazil uses 1200 instead. The DoEvents after
        ' it lets the hidden logos and the new TextBox text be processed before WorldYes starts.
        Me.Sleep(1000)
        Application.DoEvents()
        WorldYes()
        ' "W" is this routine's code passed to WriteMe; GOusa passes "U" and GObrazil passes "B".
        ' The code is passed only after the reveal finishes.
        WriteMe("Country.txt", "W")
        CountryBusy = False


    End Sub

    ''' <summary>
    ''' Same sequence as GOworld, with the USA greeting, USAYes and the code "U".
    ''' </summary>
    Private Sub GOusa()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True

        RotateEarth()
        QuietBoth()
        speak("United states of america. hello")
        TextBox.Text = "Hello"
        Me.AllNo()
        If swShowMe = "n" Then ShowMe()
        Me.Sleep(1000)
        Application.DoEvents()
        USAYes()
        WriteMe("Country.txt", "U")
        CountryBusy = False


    End Sub
    ''' <summary>
    ''' Same sequence, with a greeting whose English meaning is shown in brackets in the TextBox, a
    ''' longer pause of 1200, BrazilYes and the code "B".
    ''' </summary>
    Private Sub GObrazil()
        On Error Resume Next
        If CountryBusy Then Exit Sub
        CountryBusy = True

        RotateEarth()
        QuietBoth()
        speak("Brazil. oi")
        TextBox.Text = "Oi (Hello)"
        Me.AllNo()
        If swShowMe = "n" Then ShowMe()
        Me.Sleep(1200)
        Application.DoEvents()
        BrazilYes()
        WriteMe("Country.txt", "B")
        ' The flag is cleared last, after WriteMe, so the whole run, including passing the country
        ' code, counts as busy.
        CountryBusy = False

    End Sub
End Class
