' Each Yes routine plays something for one country, brings the form forward with ShowMe and writes
' the country name into lblCountry. It then lays twelve picture boxes along one row at the shared
' CountryTop height, making them visible one at a time. Each reveal is followed by Sleep(delay)
' and DoEvents, so the row fills in step by step while the UI thread stays inside the routine.
' Most Yes routines are paired with a No routine that hides the same twelve boxes. A row stays on
' screen until its No routine runs, so calling one country's No before another's Yes keeps rows
' from stacking at the same height.
Imports System.Math


Imports System.Drawing.Drawing2D


Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Global Things happen here....."

    ''' <summary>
    ''' Shows the Great Britain row in a fixed sequence. First playGreatBritain runs, then messages
    ''' are pumped, then ShowMe and the label change. After that, twelve boxes are placed at
    ''' CountryTop and shown one per pause.
    ''' </summary>
    Private Sub GreatBritainYes()
        ' From here to End Sub, any runtime error is skipped and execution resumes at the next
        ' statement. A failure in playGreatBritain, ShowMe or any single box does not stop the
        ' rest of the row from appearing.
        On Error Resume Next
        ' Called before the label or any picture changes. Whatever it starts therefore comes ahead
        ' of the visual build-up of the row.
        playGreatBritain()

        ' Pumping messages here lets the form handle pending input and painting before ShowMe and
        ' the label change are applied.
        System.Windows.Forms.Application.DoEvents()
        Call ShowMe()

        ' The label is set before the first box. Both changes are painted together when the first
        ' DoEvents after the first pause runs.
        lblCountry.Text = "Great Britain"

        ' Only Top is assigned, so each box keeps the Left it already has. The horizontal spacing
        ' of the row depends entirely on those existing Left values.
        PicAmazonUK.Top = CountryTop
        PicAmazonUK.Visible = True

        ' The pause comes before DoEvents, so a box made visible just above is painted only after
        ' the wait. With twelve boxes the routine blocks for twelve delays: if delay were 250,
        ' that is 12 × 250 = 3000 in the same units.
        Call Sleep(delay)

        ' Without this call, no box would paint until the whole routine returned. The row would
        ' then appear all at once instead of one box per pause.
        System.Windows.Forms.Application.DoEvents()

        PicBBCuk.Top = CountryTop
        PicBBCuk.Visible = True

        Call Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicBt.Top = CountryTop
        PicBt.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicDailyMail.Top = CountryTop
        PicDailyMail.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicDiplyUK.Top = CountryTop
        PicDiplyUK.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicEbayUK.Top = CountryTop
        PicEbayUK.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGoogleUK.Top = CountryTop
        PicGoogleUK.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicRightMove.Top = CountryTop
        PicRightMove.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGuardian.Top = CountryTop
        PicGuardian.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicLADbibleUK.Top = CountryTop
        PicLADbibleUK.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicSportBible.Top = CountryTop
        PicSportBible.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGovUK.Top = CountryTop
        PicGovUK.Visible = True

        Sleep(delay)

        ' The last DoEvents paints PicGovUK, the final box, before returning. The whole row is
        ' drawn by the time the caller continues.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Hides the same twelve boxes that GreatBritainYes reveals. Top is left as it is; the next
    ''' GreatBritainYes assigns CountryTop again anyway. There is no pause or DoEvents, so the boxes
    ''' vanish together on the next repaint the caller allows.
    ''' </summary>
    Private Sub GreatBritainNo()
        PicAmazonUK.Visible = False
        PicBBCuk.Visible = False
        PicBt.Visible = False
        PicDailyMail.Visible = False
        PicDiplyUK.Visible = False
        PicEbayUK.Visible = False
        PicGoogleUK.Visible = False
        PicRightMove.Visible = False
        PicGuardian.Visible = False
        PicLADbibleUK.Visible = False
        PicSportBible.Visible = False
        PicGovUK.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the Antarctica row with the same sequence: playback, DoEvents, ShowMe, label, then
    ''' twelve boxes each followed by a pause and a message pump.
    ''' </summary>
    Private Sub AntarcticaYes()

        ' Because errors are skipped line by line, a failure assigning Top would still let the
        ' next line set Visible. That box would then appear at its existing height rather than at
        ' CountryTop.
        On Error Resume Next
        playAntarctica()


        System.Windows.Forms.Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "Antarctica"
        ' Picantarcticawebcams is the first of the twelve boxes. It is drawn together with the new
        ' label text after the first pause.
        Picantarcticawebcams.Top = CountryTop
        Picantarcticawebcams.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        Picantarcticanimation.Top = CountryTop
        Picantarcticanimation.Visible = True


        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()



        ' Each box is revealed only after the previous one's pause and DoEvents. The on-screen
        ' order is exactly the order of these blocks.
        Picarmadaproject.Top = CountryTop
        Picarmadaproject.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        Picbas.Top = CountryTop
        Picbas.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        Picbpcrc.Top = CountryTop
        Picbpcrc.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        Picclassroomantarctica.Top = CountryTop
        Picclassroomantarctica.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        Piccoolantarctica.Top = CountryTop
        Piccoolantarctica.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        Picdiscoveringantarctica.Top = CountryTop
        Picdiscoveringantarctica.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        Picmartingrund.Top = CountryTop
        Picmartingrund.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        Picphotolibrary.Top = CountryTop
        Picphotolibrary.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        Picsouthpole.Top = CountryTop
        Picsouthpole.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicspriCamKids.Top = CountryTop
        PicspriCamKids.Visible = True

        Sleep(delay)

        ' The final pump paints PicspriCamKids, the twelfth box, so the complete Antarctica row is
        ' visible before the routine returns.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Hides exactly the twelve boxes AntarcticaYes shows, with no pauses. The row disappears in
    ''' one repaint.
    ''' </summary>
    Private Sub AntarcticaNo()

        Picantarcticawebcams.Visible = False
        Picantarcticanimation.Visible = False
        Picarmadaproject.Visible = False
        Picbas.Visible = False
        Picbpcrc.Visible = False
        Picclassroomantarctica.Visible = False
        Piccoolantarctica.Visible = False
        Picdiscoveringantarctica.Visible = False
        Picmartingrund.Visible = False
        Picphotolibrary.Visible = False
        Picsouthpole.Visible = False
        PicspriCamKids.Visible = False

    End Sub

    ''' <summary>
    ''' Shows the Australia row in the same way: playback, ShowMe, label, then twelve boxes at
    ''' CountryTop, one per delay.
    ''' </summary>
    Private Sub AustraliaYes()

        ' With error skipping on, if playAustralia fails the routine still goes on to show the
        ' label and the full row.
        On Error Resume Next
        playAustralia()

        System.Windows.Forms.Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "Australia"

        ' PicABCau goes first and PicLADbibleAU last. Reordering these blocks changes the reveal
        ' order on screen.
        PicABCau.Top = CountryTop
        PicABCau.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicBOMau.Top = CountryTop
        PicBOMau.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicCommBankAU.Top = CountryTop
        PicCommBankAU.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicDiplyAU.Top = CountryTop
        PicDiplyAU.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicEbayAU.Top = CountryTop
        PicEbayAU.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGoogleAU.Top = CountryTop
        PicGoogleAU.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGumtreeAU.Top = CountryTop
        PicGumtreeAU.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicNewsAU.Top = CountryTop
        PicNewsAU.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicRealEstateAU.Top = CountryTop
        PicRealEstateAU.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicSeekAU.Top = CountryTop
        PicSeekAU.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicSMHau.Top = CountryTop
        PicSMHau.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicLADbibleAU.Top = CountryTop
        PicLADbibleAU.Visible = True


        Sleep(delay)

        ' Flushes the paint for PicLADbibleAU so the last Australia box is drawn before control
        ' returns.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Hides the twelve Australia boxes in one pass. Their Top values remain at CountryTop until a
    ''' later reveal sets them again.
    ''' </summary>
    Private Sub AustraliaNo()

        PicABCau.Visible = False
        PicBOMau.Visible = False
        PicCommBankAU.Visible = False
        PicDiplyAU.Visible = False
        PicEbayAU.Visible = False
        PicGoogleAU.Visible = False
        PicGumtreeAU.Visible = False
        PicNewsAU.Visible = False
        PicRealEstateAU.Visible = False
        PicSeekAU.Visible = False
        PicSMHau.Visible = False
        PicLADbibleAU.Visible = False

    End Sub

    ''' <summary>
    ''' Shows the China row with the same reveal sequence and twelve boxes.
    ''' </summary>
    Private Sub ChinaYes()

        ' This is the last Yes routine in the file that turns on error skipping. The ones below
        ' let an exception stop the routine.
        On Error Resume Next
        playChina()

        System.Windows.Forms.Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "China"

        ' The boxes here mix pic and Pic prefixes. Visual Basic names are case-insensitive, so
        ' only the spelling after the prefix must match the form's controls.
        picBaidu.Top = CountryTop
        picBaidu.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        picGmwCH.Top = CountryTop
        picGmwCH.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGoogleHK.Top = CountryTop
        PicGoogleHK.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        picHaoSouCH.Top = CountryTop
        picHaoSouCH.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        picQQ.Top = CountryTop
        picQQ.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        picSina.Top = CountryTop
        picSina.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        picSohuCH.Top = CountryTop
        picSohuCH.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        picTaoBao.Top = CountryTop
        picTaoBao.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        picTmallCH.Top = CountryTop
        picTmallCH.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        picWeiboCH.Top = CountryTop
        picWeiboCH.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        pic360CH.Top = CountryTop
        pic360CH.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicOpen1CH.Top = CountryTop
        PicOpen1CH.Visible = True

        Sleep(delay)

        ' The final DoEvents paints PicOpen1CH, the twelfth China box.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Hides the same twelve boxes ChinaYes shows, with no pause between them.
    ''' </summary>
    Private Sub chinaNo()
        picBaidu.Visible = False
        picGmwCH.Visible = False
        PicGoogleHK.Visible = False
        picHaoSouCH.Visible = False
        picQQ.Visible = False
        picSina.Visible = False
        picSohuCH.Visible = False
        picTaoBao.Visible = False
        picTmallCH.Visible = False
        picWeiboCH.Visible = False
        pic360CH.Visible = False
        PicOpen1CH.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the Japan row without On Error Resume Next. An exception from playJapan, ShowMe or any
    ''' property assignment ends the routine at that point and passes to the caller. Only the boxes
    ''' already revealed stay visible.
    ''' </summary>
    Private Sub JapanYes()

        ' Any failure here stops the routine before the label changes or any Japan box is shown.
        playJapan()

        System.Windows.Forms.Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "Japan"

        PicAmazonJap.Top = CountryTop
        PicAmazonJap.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicAmebloJ.Top = CountryTop
        PicAmebloJ.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicDMMj.Top = CountryTop
        PicDMMj.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicFC2j.Top = CountryTop
        PicFC2j.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGoogleJ.Top = CountryTop
        PicGoogleJ.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicKakakuJ.Top = CountryTop
        PicKakakuJ.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicLiveDoorJ.Top = CountryTop
        PicLiveDoorJ.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicNicovideoJ.Top = CountryTop
        PicNicovideoJ.Visible = True


        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()


        PicRakutenJ.Top = CountryTop
        PicRakutenJ.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicYahooJapan.Top = CountryTop
        PicYahooJapan.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        ' The two Open boxes close the Japan row. The row still has twelve entries, so it takes
        ' twelve delays like the others.
        PicOpen1JP.Top = CountryTop
        PicOpen1JP.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()


        PicOpen2JP.Top = CountryTop
        PicOpen2JP.Visible = True

        Sleep(delay)

        ' Paints PicOpen2JP, the last Japan box, before returning.
        System.Windows.Forms.Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Hides the twelve Japan boxes. The order differs from JapanYes (PicNicovideoJ comes before
    ''' PicKakakuJ), which has no effect because nothing pauses between assignments.
    ''' </summary>
    Private Sub JapanNo()

        PicAmazonJap.Visible = False
        PicAmebloJ.Visible = False
        PicDMMj.Visible = False
        PicFC2j.Visible = False
        PicGoogleJ.Visible = False
        PicNicovideoJ.Visible = False
        PicKakakuJ.Visible = False
        PicLiveDoorJ.Visible = False
        PicRakutenJ.Visible = False
        PicYahooJapan.Visible = False
        PicOpen1JP.Visible = False
        PicOpen2JP.Visible = False


    End Sub

    ''' <summary>
    ''' Shows the India row: playback with no error skipping, then label and twelve boxes at
    ''' CountryTop, each followed by a delay and a message pump.
    ''' </summary>
    Private Sub indiaYes()

        playIndia()

        System.Windows.Forms.Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "India"

        PicAmazonIN.Top = CountryTop
        PicAmazonIN.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        picFlipKart.Top = CountryTop
        picFlipKart.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGoogleIN.Top = CountryTop
        PicGoogleIN.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PichdfcBank.Top = CountryTop
        PichdfcBank.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicIciciBankIN.Top = CountryTop
        PicIciciBankIN.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicIndiaTimes.Top = CountryTop
        PicIndiaTimes.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicOnlineSBI.Top = CountryTop
        PicOnlineSBI.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicpayTM.Top = CountryTop
        PicpayTM.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicSnapDeal.Top = CountryTop
        PicSnapDeal.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        ' PicStackOverflowIN is the tenth box. PicOpen1IN and PicOpen2IN follow, bringing the row
        ' to twelve.
        PicStackOverflowIN.Top = CountryTop
        PicStackOverflowIN.Visible = True


        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicOpen1IN.Top = CountryTop
        PicOpen1IN.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicOpen2IN.Top = CountryTop
        PicOpen2IN.Visible = True

        Sleep(delay)

        ' Paints PicOpen2IN so the full India row is drawn before returning.
        System.Windows.Forms.Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Hides all twelve India boxes, matching the set indiaYes reveals, including the two Open
    ''' boxes.
    ''' </summary>
    Private Sub indiaNo()

        PicAmazonIN.Visible = False
        picFlipKart.Visible = False
        PicGoogleIN.Visible = False
        PichdfcBank.Visible = False
        PicIciciBankIN.Visible = False
        PicIndiaTimes.Visible = False
        PicOnlineSBI.Visible = False
        PicpayTM.Visible = False
        PicSnapDeal.Visible = False

        PicStackOverflowIN.Visible = False

        PicOpen1IN.Visible = False
        PicOpen2IN.Visible = False

    End Sub

    ''' <summary>
    ''' Shows the Germany row with the same sequence. The routine has no error skipping, so a
    ''' failing step stops the reveal partway.
    ''' </summary>
    Private Sub GermanyYes()

        playGermany()
        System.Windows.Forms.Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "Germany"

        ' Each box's Top is set before it becomes visible. It therefore appears directly at
        ' CountryTop instead of briefly at its old height.
        PicAmazonGer.Top = CountryTop
        PicAmazonGer.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicBildGer.Top = CountryTop
        PicBildGer.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicChipGer.Top = CountryTop
        PicChipGer.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicEbayGer.Top = CountryTop
        PicEbayGer.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGmxGer.Top = CountryTop
        PicGmxGer.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGoogleGer.Top = CountryTop
        PicGoogleGer.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicMobileGer.Top = CountryTop
        PicMobileGer.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicSpiegelGer.Top = CountryTop
        PicSpiegelGer.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicTonlineGer.Top = CountryTop
        PicTonlineGer.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicWebGer.Top = CountryTop
        PicWebGer.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicOpen1GR.Top = CountryTop
        PicOpen1GR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicOpen2GR.Top = CountryTop
        PicOpen2GR.Visible = True

        Sleep(delay)

        ' Paints PicOpen2GR, the twelfth Germany box, before returning.
        System.Windows.Forms.Application.DoEvents()


    End Sub

    ''' <summary>
    ''' Hides the same twelve Germany boxes with no pause, so they disappear on one repaint.
    ''' </summary>
    Private Sub GermanyNo()

        PicAmazonGer.Visible = False
        PicBildGer.Visible = False
        PicChipGer.Visible = False
        PicEbayGer.Visible = False
        PicGmxGer.Visible = False
        PicGoogleGer.Visible = False
        PicMobileGer.Visible = False
        PicSpiegelGer.Visible = False
        PicTonlineGer.Visible = False
        PicWebGer.Visible = False
        PicOpen1GR.Visible = False
        PicOpen2GR.Visible = False


    End Sub

    ''' <summary>
    ''' Shows the France row with the same sequence; at twelve boxes it takes twelve delays.
    ''' </summary>
    Private Sub FranceYes()

        ' With no error skipping, an exception from playFrance leaves the label and all France
        ' boxes unchanged.
        playFrance()
        System.Windows.Forms.Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "France"

        PicAmazonFR.Top = CountryTop
        PicAmazonFR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicBuzzFilFR.Top = CountryTop
        PicBuzzFilFR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicCdiscountFR.Top = CountryTop
        PicCdiscountFR.Visible = True

        Sleep(delay)


        System.Windows.Forms.Application.DoEvents()

        PicEbayFR.Top = CountryTop
        PicEbayFR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicFreeFR.Top = CountryTop
        PicFreeFR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGoogleFR.Top = CountryTop
        PicGoogleFR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicLebonCoinFR.Top = CountryTop
        PicLebonCoinFR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicOrangeFR.Top = CountryTop
        PicOrangeFR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicSfrFR.Top = CountryTop
        PicSfrFR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        ' PicCreditAgricoleFR is the tenth box. PicOpen1FR and PicOpen2FR complete the row.
        PicCreditAgricoleFR.Top = CountryTop
        PicCreditAgricoleFR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicOpen1FR.Top = CountryTop
        PicOpen1FR.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicOpen2FR.Top = CountryTop
        PicOpen2FR.Visible = True

        Sleep(delay)

        ' Paints PicOpen2FR so the whole France row is visible when control returns.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Hides the twelve France boxes that FranceYes reveals.
    ''' </summary>
    Private Sub FranceNo()

        PicAmazonFR.Visible = False
        PicBuzzFilFR.Visible = False
        PicCdiscountFR.Visible = False
        PicEbayFR.Visible = False
        PicFreeFR.Visible = False
        PicGoogleFR.Visible = False
        PicLebonCoinFR.Visible = False
        PicOrangeFR.Visible = False
        PicSfrFR.Visible = False
        PicCreditAgricoleFR.Visible = False
        PicOpen1FR.Visible = False
        PicOpen2FR.Visible = False

    End Sub

    ''' <summary>
    ''' Shows the Italy row with the same sequence: playItaly, DoEvents, ShowMe, label, then twelve
    ''' boxes at CountryTop, one per delay.
    ''' </summary>
    Private Sub ItalyYes()
        ' Without error skipping, a failure here prevents the Italy label and every Italy box from
        ' being shown.
        playItaly()
        System.Windows.Forms.Application.DoEvents()
        Call ShowMe()

        lblCountry.Text = "Italy"

        PicAmazonIT.Top = CountryTop
        PicAmazonIT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicCorriereIT.Top = CountryTop
        PicCorriereIT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicEbayIT.Top = CountryTop
        PicEbayIT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGazzettaIT.Top = CountryTop
        PicGazzettaIT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicGoogleIT.Top = CountryTop
        PicGoogleIT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicLiberoIT.Top = CountryTop
        PicLiberoIT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicPosteIT.Top = CountryTop
        PicPosteIT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicRepubblicaIT.Top = CountryTop
        PicRepubblicaIT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicSubitoIT.Top = CountryTop
        PicSubitoIT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicUnicreditIT.Top = CountryTop
        PicUnicreditIT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        ' PicOpen1IT and PicOpen2IT are the eleventh and twelfth boxes of the Italy row.
        PicOpen1IT.Top = CountryTop
        PicOpen1IT.Visible = True

        Sleep(delay)

        System.Windows.Forms.Application.DoEvents()

        PicOpen2IT.Top = CountryTop
        PicOpen2IT.Visible = True

        Sleep(delay)

        ' The last DoEvents paints PicOpen2IT, so the complete Italy row is drawn before the
        ' routine returns.
        System.Windows.Forms.Application.DoEvents()

    End Sub
#End Region

End Class
