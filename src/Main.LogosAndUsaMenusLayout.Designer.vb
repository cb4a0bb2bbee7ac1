Partial Class Main
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.PicCreditAgricoleFR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCreditAgricoleFR, "Credit Agricole")
        Me.PicCreditAgricoleFR.Visible = False
        '
        'PicSfrFR
        '
        Me.PicSfrFR.BackColor = System.Drawing.Color.Transparent
        Me.PicSfrFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSfrFR.Image = My.Resources.Resources.sfr32
        Me.PicSfrFR.Location = New System.Drawing.Point(349, 670)
        Me.PicSfrFR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSfrFR.Name = "PicSfrFR"
        Me.PicSfrFR.Size = New System.Drawing.Size(32, 32)
        Me.PicSfrFR.TabIndex = 423
        Me.PicSfrFR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSfrFR, "SFR")
        Me.PicSfrFR.Visible = False
        '
        'PicOrangeFR
        '
        Me.PicOrangeFR.BackColor = System.Drawing.Color.Transparent
        Me.PicOrangeFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOrangeFR.Image = My.Resources.Resources.orange32
        Me.PicOrangeFR.Location = New System.Drawing.Point(309, 670)
        Me.PicOrangeFR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOrangeFR.Name = "PicOrangeFR"
        Me.PicOrangeFR.Size = New System.Drawing.Size(32, 32)
        Me.PicOrangeFR.TabIndex = 422
        Me.PicOrangeFR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicOrangeFR, "Orange")
        Me.PicOrangeFR.Visible = False
        '
        'PicLebonCoinFR
        '
        Me.PicLebonCoinFR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicLebonCoinFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLebonCoinFR.Image = My.Resources.Resources.leboncoin32
        Me.PicLebonCoinFR.Location = New System.Drawing.Point(269, 670)
        Me.PicLebonCoinFR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicLebonCoinFR.Name = "PicLebonCoinFR"
        Me.PicLebonCoinFR.Size = New System.Drawing.Size(32, 32)
        Me.PicLebonCoinFR.TabIndex = 421
        Me.PicLebonCoinFR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicLebonCoinFR, "Leboncoin")
        Me.PicLebonCoinFR.Visible = False
        '
        'PicGoogleFR
        '
        Me.PicGoogleFR.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleFR.Image = CType(resources.GetObject("PicGoogleFR.Image"), System.Drawing.Image)
        Me.PicGoogleFR.Location = New System.Drawing.Point(229, 670)
        Me.PicGoogleFR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleFR.Name = "PicGoogleFR"
        Me.PicGoogleFR.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleFR.TabIndex = 420
        Me.PicGoogleFR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleFR, "Google (France)")
        Me.PicGoogleFR.Visible = False
        '
        'PicFreeFR
        '
        Me.PicFreeFR.BackColor = System.Drawing.Color.Transparent
        Me.PicFreeFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicFreeFR.Image = My.Resources.Resources.free32
        Me.PicFreeFR.Location = New System.Drawing.Point(189, 670)
        Me.PicFreeFR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicFreeFR.Name = "PicFreeFR"
        Me.PicFreeFR.Size = New System.Drawing.Size(32, 32)
        Me.PicFreeFR.TabIndex = 419
        Me.PicFreeFR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicFreeFR, "free")
        Me.PicFreeFR.Visible = False
        '
        'PicEbayFR
        '
        Me.PicEbayFR.BackColor = System.Drawing.Color.Transparent
        Me.PicEbayFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEbayFR.Image = My.Resources.Resources.EbayGermany32
        Me.PicEbayFR.Location = New System.Drawing.Point(149, 670)
        Me.PicEbayFR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicEbayFR.Name = "PicEbayFR"
        Me.PicEbayFR.Size = New System.Drawing.Size(32, 32)
        Me.PicEbayFR.TabIndex = 418
        Me.PicEbayFR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEbayFR, "Ebay (France)")
        Me.PicEbayFR.Visible = False
        '
        'PicCdiscountFR
        '
        Me.PicCdiscountFR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicCdiscountFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCdiscountFR.Image = My.Resources.Resources.Cdiscount32
        Me.PicCdiscountFR.Location = New System.Drawing.Point(109, 670)
        Me.PicCdiscountFR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicCdiscountFR.Name = "PicCdiscountFR"
        Me.PicCdiscountFR.Size = New System.Drawing.Size(32, 32)
        Me.PicCdiscountFR.TabIndex = 417
        Me.PicCdiscountFR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCdiscountFR, "Cdiscount")
        Me.PicCdiscountFR.Visible = False
        '
        'PicBuzzFilFR
        '
        Me.PicBuzzFilFR.BackColor = System.Drawing.Color.Transparent
        Me.PicBuzzFilFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBuzzFilFR.Image = My.Resources.Resources.buzzfil32
        Me.PicBuzzFilFR.Location = New System.Drawing.Point(69, 670)
        Me.PicBuzzFilFR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBuzzFilFR.Name = "PicBuzzFilFR"
        Me.PicBuzzFilFR.Size = New System.Drawing.Size(32, 32)
        Me.PicBuzzFilFR.TabIndex = 416
        Me.PicBuzzFilFR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBuzzFilFR, "BuzzFil")
        Me.PicBuzzFilFR.Visible = False
        '
        'PicAmazonFR
        '
        Me.PicAmazonFR.BackColor = System.Drawing.Color.Transparent
        Me.PicAmazonFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmazonFR.Image = My.Resources.Resources.AmazonGermany32
        Me.PicAmazonFR.Location = New System.Drawing.Point(29, 670)
        Me.PicAmazonFR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmazonFR.Name = "PicAmazonFR"
        Me.PicAmazonFR.Size = New System.Drawing.Size(32, 32)
        Me.PicAmazonFR.TabIndex = 415
        Me.PicAmazonFR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmazonFR, "Amazon (France)")
        Me.PicAmazonFR.Visible = False
        '
        'PicWebGer
        '
        Me.PicWebGer.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicWebGer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWebGer.Image = My.Resources.Resources.Web32
        Me.PicWebGer.Location = New System.Drawing.Point(389, 638)
        Me.PicWebGer.Margin = New System.Windows.Forms.Padding(0)
        Me.PicWebGer.Name = "PicWebGer"
        Me.PicWebGer.Size = New System.Drawing.Size(32, 32)
        Me.PicWebGer.TabIndex = 413
        Me.PicWebGer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicWebGer, "Web")
        Me.PicWebGer.Visible = False
        '
        'PicTonlineGer
        '
        Me.PicTonlineGer.BackColor = System.Drawing.Color.Transparent
        Me.PicTonlineGer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTonlineGer.Image = My.Resources.Resources.Tonline32
        Me.PicTonlineGer.Location = New System.Drawing.Point(349, 638)
        Me.PicTonlineGer.Margin = New System.Windows.Forms.Padding(0)
        Me.PicTonlineGer.Name = "PicTonlineGer"
        Me.PicTonlineGer.Size = New System.Drawing.Size(32, 32)
        Me.PicTonlineGer.TabIndex = 412
        Me.PicTonlineGer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicTonlineGer, "T-online")
        Me.PicTonlineGer.Visible = False
        '
        'PicSpiegelGer
        '
        Me.PicSpiegelGer.BackColor = System.Drawing.Color.Transparent
        Me.PicSpiegelGer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSpiegelGer.Image = My.Resources.Resources.spiegel32
        Me.PicSpiegelGer.Location = New System.Drawing.Point(309, 638)
        Me.PicSpiegelGer.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSpiegelGer.Name = "PicSpiegelGer"
        Me.PicSpiegelGer.Size = New System.Drawing.Size(32, 32)
        Me.PicSpiegelGer.TabIndex = 411
        Me.PicSpiegelGer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSpiegelGer, "Spiegel")
        Me.PicSpiegelGer.Visible = False
        '
        'PicMobileGer
        '
        Me.PicMobileGer.BackColor = System.Drawing.Color.Transparent
        Me.PicMobileGer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMobileGer.Image = My.Resources.Resources.mobile32
        Me.PicMobileGer.Location = New System.Drawing.Point(269, 638)
        Me.PicMobileGer.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMobileGer.Name = "PicMobileGer"
        Me.PicMobileGer.Size = New System.Drawing.Size(32, 32)
        Me.PicMobileGer.TabIndex = 410
        Me.PicMobileGer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMobileGer, "Mobile")
        Me.PicMobileGer.Visible = False
        '
        'PicGmxGer
        '
        Me.PicGmxGer.BackColor = System.Drawing.Color.Transparent
        Me.PicGmxGer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGmxGer.Image = My.Resources.Resources.Gmx32
        Me.PicGmxGer.Location = New System.Drawing.Point(189, 638)
        Me.PicGmxGer.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGmxGer.Name = "PicGmxGer"
        Me.PicGmxGer.Size = New System.Drawing.Size(32, 32)
        Me.PicGmxGer.TabIndex = 409
        Me.PicGmxGer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGmxGer, "GMX")
        Me.PicGmxGer.Visible = False
        '
        'PicEbayGer
        '
        Me.PicEbayGer.BackColor = System.Drawing.Color.Transparent
        Me.PicEbayGer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEbayGer.Image = My.Resources.Resources.EbayGermany32
        Me.PicEbayGer.Location = New System.Drawing.Point(149, 638)
        Me.PicEbayGer.Margin = New System.Windows.Forms.Padding(0)
        Me.PicEbayGer.Name = "PicEbayGer"
        Me.PicEbayGer.Size = New System.Drawing.Size(32, 32)
        Me.PicEbayGer.TabIndex = 408
        Me.PicEbayGer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEbayGer, "Ebay (Germany)")
        Me.PicEbayGer.Visible = False
        '
        'PicChipGer
        '
        Me.PicChipGer.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicChipGer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicChipGer.Image = My.Resources.Resources.chip32
        Me.PicChipGer.Location = New System.Drawing.Point(109, 638)
        Me.PicChipGer.Margin = New System.Windows.Forms.Padding(0)
        Me.PicChipGer.Name = "PicChipGer"
        Me.PicChipGer.Size = New System.Drawing.Size(32, 32)
        Me.PicChipGer.TabIndex = 407
        Me.PicChipGer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicChipGer, "Chip")
        Me.PicChipGer.Visible = False
        '
        'PicBildGer
        '
        Me.PicBildGer.BackColor = System.Drawing.Color.Transparent
        Me.PicBildGer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBildGer.Image = My.Resources.Resources.Bild32
        Me.PicBildGer.Location = New System.Drawing.Point(69, 638)
        Me.PicBildGer.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBildGer.Name = "PicBildGer"
        Me.PicBildGer.Size = New System.Drawing.Size(32, 32)
        Me.PicBildGer.TabIndex = 406
        Me.PicBildGer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBildGer, "Bild")
        Me.PicBildGer.Visible = False
        '
        'PicAmazonGer
        '
        Me.PicAmazonGer.BackColor = System.Drawing.Color.Transparent
        Me.PicAmazonGer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmazonGer.Image = My.Resources.Resources.AmazonGermany32
        Me.PicAmazonGer.Location = New System.Drawing.Point(29, 638)
        Me.PicAmazonGer.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmazonGer.Name = "PicAmazonGer"
        Me.PicAmazonGer.Size = New System.Drawing.Size(32, 32)
        Me.PicAmazonGer.TabIndex = 405
        Me.PicAmazonGer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmazonGer, "Amazon (Germany)")
        Me.PicAmazonGer.Visible = False
        '
        'PicGoogleGer
        '
        Me.PicGoogleGer.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleGer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleGer.Image = CType(resources.GetObject("PicGoogleGer.Image"), System.Drawing.Image)
        Me.PicGoogleGer.Location = New System.Drawing.Point(229, 638)
        Me.PicGoogleGer.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleGer.Name = "PicGoogleGer"
        Me.PicGoogleGer.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleGer.TabIndex = 404
        Me.PicGoogleGer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleGer, "Google (Germany)")
        Me.PicGoogleGer.Visible = False
        '
        'PicYahooJapan
        '
        Me.PicYahooJapan.BackColor = System.Drawing.Color.Transparent
        Me.PicYahooJapan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicYahooJapan.Image = My.Resources.Resources.yahooJap32
        Me.PicYahooJapan.Location = New System.Drawing.Point(389, 574)
        Me.PicYahooJapan.Margin = New System.Windows.Forms.Padding(0)
        Me.PicYahooJapan.Name = "PicYahooJapan"
        Me.PicYahooJapan.Size = New System.Drawing.Size(32, 32)
        Me.PicYahooJapan.TabIndex = 402
        Me.PicYahooJapan.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicYahooJapan, "Yahoo (Japan)")
        Me.PicYahooJapan.Visible = False
        '
        'PicRakutenJ
        '
        Me.PicRakutenJ.BackColor = System.Drawing.Color.Linen
        Me.PicRakutenJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicRakutenJ.Image = My.Resources.Resources.rakuten32
        Me.PicRakutenJ.Location = New System.Drawing.Point(349, 574)
        Me.PicRakutenJ.Margin = New System.Windows.Forms.Padding(0)
        Me.PicRakutenJ.Name = "PicRakutenJ"
        Me.PicRakutenJ.Size = New System.Drawing.Size(32, 32)
        Me.PicRakutenJ.TabIndex = 401
        Me.PicRakutenJ.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicRakutenJ, "Rakuten")
        Me.PicRakutenJ.Visible = False
        '
        'PicLiveDoorJ
        '
        Me.PicLiveDoorJ.BackColor = System.Drawing.Color.Transparent
        Me.PicLiveDoorJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLiveDoorJ.Image = My.Resources.Resources.livedoor32
        Me.PicLiveDoorJ.Location = New System.Drawing.Point(269, 574)
        Me.PicLiveDoorJ.Margin = New System.Windows.Forms.Padding(0)
        Me.PicLiveDoorJ.Name = "PicLiveDoorJ"
        Me.PicLiveDoorJ.Size = New System.Drawing.Size(32, 32)
        Me.PicLiveDoorJ.TabIndex = 400
        Me.PicLiveDoorJ.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicLiveDoorJ, "livedoor")
        Me.PicLiveDoorJ.Visible = False
        '
        'PicKakakuJ
        '
        Me.PicKakakuJ.BackColor = System.Drawing.Color.Transparent
        Me.PicKakakuJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicKakakuJ.Image = My.Resources.Resources.kakaku32
        Me.PicKakakuJ.Location = New System.Drawing.Point(229, 574)
        Me.PicKakakuJ.Margin = New System.Windows.Forms.Padding(0)
        Me.PicKakakuJ.Name = "PicKakakuJ"
        Me.PicKakakuJ.Size = New System.Drawing.Size(32, 32)
        Me.PicKakakuJ.TabIndex = 399
        Me.PicKakakuJ.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicKakakuJ, "Kakaku")
        Me.PicKakakuJ.Visible = False
        '
        'PicNicovideoJ
        '
        Me.PicNicovideoJ.BackColor = System.Drawing.Color.Transparent
        Me.PicNicovideoJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicNicovideoJ.Image = My.Resources.Resources.NicovideoJ32
        Me.PicNicovideoJ.Location = New System.Drawing.Point(309, 574)
        Me.PicNicovideoJ.Margin = New System.Windows.Forms.Padding(0)
        Me.PicNicovideoJ.Name = "PicNicovideoJ"
        Me.PicNicovideoJ.Size = New System.Drawing.Size(32, 32)
        Me.PicNicovideoJ.TabIndex = 398
        Me.PicNicovideoJ.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicNicovideoJ, "Nicovideo")
        Me.PicNicovideoJ.Visible = False
        '
        'PicGoogleJ
        '
        Me.PicGoogleJ.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleJ.Image = CType(resources.GetObject("PicGoogleJ.Image"), System.Drawing.Image)
        Me.PicGoogleJ.Location = New System.Drawing.Point(189, 574)
        Me.PicGoogleJ.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleJ.Name = "PicGoogleJ"
        Me.PicGoogleJ.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleJ.TabIndex = 397
        Me.PicGoogleJ.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleJ, "Google (Japan)")
        Me.PicGoogleJ.Visible = False
        '
        'PicFC2j
        '
        Me.PicFC2j.BackColor = System.Drawing.Color.Transparent
        Me.PicFC2j.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicFC2j.Image = My.Resources.Resources.Fc232
        Me.PicFC2j.Location = New System.Drawing.Point(149, 574)
        Me.PicFC2j.Margin = New System.Windows.Forms.Padding(0)
        Me.PicFC2j.Name = "PicFC2j"
        Me.PicFC2j.Size = New System.Drawing.Size(32, 32)
        Me.PicFC2j.TabIndex = 396
        Me.PicFC2j.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicFC2j, "FC2")
        Me.PicFC2j.Visible = False
        '
        'PicDMMj
        '
        Me.PicDMMj.BackColor = System.Drawing.Color.Transparent
        Me.PicDMMj.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDMMj.Image = My.Resources.Resources.dmm32
        Me.PicDMMj.Location = New System.Drawing.Point(109, 574)
        Me.PicDMMj.Margin = New System.Windows.Forms.Padding(0)
        Me.PicDMMj.Name = "PicDMMj"
        Me.PicDMMj.Size = New System.Drawing.Size(32, 32)
        Me.PicDMMj.TabIndex = 395
        Me.PicDMMj.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDMMj, "DMM")
        Me.PicDMMj.Visible = False
        '
        'PicAmebloJ
        '
        Me.PicAmebloJ.BackColor = System.Drawing.Color.Transparent
        Me.PicAmebloJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmebloJ.Image = My.Resources.Resources.ameba32
        Me.PicAmebloJ.Location = New System.Drawing.Point(69, 574)
        Me.PicAmebloJ.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmebloJ.Name = "PicAmebloJ"
        Me.PicAmebloJ.Size = New System.Drawing.Size(32, 32)
        Me.PicAmebloJ.TabIndex = 394
        Me.PicAmebloJ.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmebloJ, "Ameba")
        Me.PicAmebloJ.Visible = False
        '
        'PicAmazonJap
        '
        Me.PicAmazonJap.BackColor = System.Drawing.Color.Transparent
        Me.PicAmazonJap.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmazonJap.Image = My.Resources.Resources.AmazonGermany32
        Me.PicAmazonJap.Location = New System.Drawing.Point(29, 574)
        Me.PicAmazonJap.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmazonJap.Name = "PicAmazonJap"
        Me.PicAmazonJap.Size = New System.Drawing.Size(32, 32)
        Me.PicAmazonJap.TabIndex = 393
        Me.PicAmazonJap.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmazonJap, "Amazon (Japan)")
        Me.PicAmazonJap.Visible = False
        '
        'PicSnapDeal
        '
        Me.PicSnapDeal.BackColor = System.Drawing.Color.Transparent
        Me.PicSnapDeal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSnapDeal.Image = My.Resources.Resources.snapdeal32
        Me.PicSnapDeal.Location = New System.Drawing.Point(349, 606)
        Me.PicSnapDeal.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSnapDeal.Name = "PicSnapDeal"
        Me.PicSnapDeal.Size = New System.Drawing.Size(32, 32)
        Me.PicSnapDeal.TabIndex = 392
        Me.PicSnapDeal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSnapDeal, "SnapDeal")
        Me.PicSnapDeal.Visible = False
        '
        'PicIndiaTimes
        '
        Me.PicIndiaTimes.BackColor = System.Drawing.Color.Transparent
        Me.PicIndiaTimes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicIndiaTimes.Image = My.Resources.Resources.Indiatimes32
        Me.PicIndiaTimes.Location = New System.Drawing.Point(229, 606)
        Me.PicIndiaTimes.Margin = New System.Windows.Forms.Padding(0)
        Me.PicIndiaTimes.Name = "PicIndiaTimes"
        Me.PicIndiaTimes.Size = New System.Drawing.Size(32, 32)
        Me.PicIndiaTimes.TabIndex = 391
        Me.PicIndiaTimes.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicIndiaTimes, "india times")
        Me.PicIndiaTimes.Visible = False
        '
        'PichdfcBank
        '
        Me.PichdfcBank.BackColor = System.Drawing.Color.Transparent
        Me.PichdfcBank.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PichdfcBank.Image = My.Resources.Resources.hdfcbank32
        Me.PichdfcBank.Location = New System.Drawing.Point(149, 606)
        Me.PichdfcBank.Margin = New System.Windows.Forms.Padding(0)
        Me.PichdfcBank.Name = "PichdfcBank"
        Me.PichdfcBank.Size = New System.Drawing.Size(32, 32)
        Me.PichdfcBank.TabIndex = 390
        Me.PichdfcBank.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PichdfcBank, "HDFC BANK")
        Me.PichdfcBank.Visible = False
        '
        'PicIciciBankIN
        '
        Me.PicIciciBankIN.BackColor = System.Drawing.Color.Transparent
        Me.PicIciciBankIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicIciciBankIN.Image = My.Resources.Resources.iciciBank32
        Me.PicIciciBankIN.Location = New System.Drawing.Point(189, 606)
        Me.PicIciciBankIN.Margin = New System.Windows.Forms.Padding(0)
        Me.PicIciciBankIN.Name = "PicIciciBankIN"
        Me.PicIciciBankIN.Size = New System.Drawing.Size(32, 32)
        Me.PicIciciBankIN.TabIndex = 389
        Me.PicIciciBankIN.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicIciciBankIN, "icicibank")
        Me.PicIciciBankIN.Visible = False
        '
        'PicGoogleIN
        '
        Me.PicGoogleIN.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleIN.Image = CType(resources.GetObject("PicGoogleIN.Image"), System.Drawing.Image)
        Me.PicGoogleIN.Location = New System.Drawing.Point(109, 606)
        Me.PicGoogleIN.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleIN.Name = "PicGoogleIN"
        Me.PicGoogleIN.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleIN.TabIndex = 388
        Me.PicGoogleIN.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleIN, "Google (India)")
        Me.PicGoogleIN.Visible = False
        '
        'PicpayTM
        '
        Me.PicpayTM.BackColor = System.Drawing.Color.Transparent
        Me.PicpayTM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicpayTM.Image = My.Resources.Resources.paytmA32
        Me.PicpayTM.Location = New System.Drawing.Point(309, 606)
        Me.PicpayTM.Margin = New System.Windows.Forms.Padding(0)
        Me.PicpayTM.Name = "PicpayTM"
        Me.PicpayTM.Size = New System.Drawing.Size(32, 32)
        Me.PicpayTM.TabIndex = 387
        Me.PicpayTM.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicpayTM, "paytm")
        Me.PicpayTM.Visible = False
        '
        'PicOnlineSBI
        '
        Me.PicOnlineSBI.BackColor = System.Drawing.Color.Black
        Me.PicOnlineSBI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOnlineSBI.Image = My.Resources.Resources.onlineSBI32
        Me.PicOnlineSBI.Location = New System.Drawing.Point(269, 606)
        Me.PicOnlineSBI.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOnlineSBI.Name = "PicOnlineSBI"
        Me.PicOnlineSBI.Size = New System.Drawing.Size(32, 32)
        Me.PicOnlineSBI.TabIndex = 386
        Me.PicOnlineSBI.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicOnlineSBI, "OnlineSBI")
        Me.PicOnlineSBI.Visible = False
        '
        'PicAmazonIN
        '
        Me.PicAmazonIN.BackColor = System.Drawing.Color.Transparent
        Me.PicAmazonIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmazonIN.Image = My.Resources.Resources.AmazonGermany32
        Me.PicAmazonIN.Location = New System.Drawing.Point(29, 606)
        Me.PicAmazonIN.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmazonIN.Name = "PicAmazonIN"
        Me.PicAmazonIN.Size = New System.Drawing.Size(32, 32)
        Me.PicAmazonIN.TabIndex = 385
        Me.PicAmazonIN.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmazonIN, "Amazon (India)")
        Me.PicAmazonIN.Visible = False
        '
        'PicStackOverflowIN
        '
        Me.PicStackOverflowIN.BackColor = System.Drawing.Color.Black
        Me.PicStackOverflowIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStackOverflowIN.Image = My.Resources.Resources.stackoverflow32
        Me.PicStackOverflowIN.Location = New System.Drawing.Point(389, 606)
        Me.PicStackOverflowIN.Margin = New System.Windows.Forms.Padding(0)
        Me.PicStackOverflowIN.Name = "PicStackOverflowIN"
        Me.PicStackOverflowIN.Size = New System.Drawing.Size(32, 32)
        Me.PicStackOverflowIN.TabIndex = 384
        Me.PicStackOverflowIN.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicStackOverflowIN, "Stack Overflow")
        Me.PicStackOverflowIN.Visible = False
        '
        'picFlipKart
        '
        Me.picFlipKart.BackColor = System.Drawing.Color.Transparent
        Me.picFlipKart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picFlipKart.Image = My.Resources.Resources.Flipkart32x32
        Me.picFlipKart.Location = New System.Drawing.Point(69, 606)
        Me.picFlipKart.Margin = New System.Windows.Forms.Padding(0)
        Me.picFlipKart.Name = "picFlipKart"
        Me.picFlipKart.Size = New System.Drawing.Size(32, 32)
        Me.picFlipKart.TabIndex = 383
        Me.picFlipKart.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picFlipKart, "Flipkart")
        Me.picFlipKart.Visible = False
        '
        'picGmwCH
        '
        Me.picGmwCH.BackColor = System.Drawing.Color.Transparent
        Me.picGmwCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGmwCH.Image = My.Resources.Resources.gmw
        Me.picGmwCH.Location = New System.Drawing.Point(69, 542)
        Me.picGmwCH.Margin = New System.Windows.Forms.Padding(0)
        Me.picGmwCH.Name = "picGmwCH"
        Me.picGmwCH.Size = New System.Drawing.Size(32, 32)
        Me.picGmwCH.TabIndex = 381
        Me.picGmwCH.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picGmwCH, "Gmw")
        Me.picGmwCH.Visible = False
        '
        'picSohuCH
        '
        Me.picSohuCH.BackColor = System.Drawing.Color.Transparent
        Me.picSohuCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSohuCH.Image = My.Resources.Resources.sohu32
        Me.picSohuCH.Location = New System.Drawing.Point(269, 542)
        Me.picSohuCH.Margin = New System.Windows.Forms.Padding(0)
        Me.picSohuCH.Name = "picSohuCH"
        Me.picSohuCH.Size = New System.Drawing.Size(32, 32)
        Me.picSohuCH.TabIndex = 380
        Me.picSohuCH.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSohuCH, "Sohu")
        Me.picSohuCH.Visible = False
        '
        'pic360CH
        '
        Me.pic360CH.BackColor = System.Drawing.Color.Transparent
        Me.pic360CH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic360CH.Image = My.Resources.Resources.China36032
        Me.pic360CH.Location = New System.Drawing.Point(427, 542)
        Me.pic360CH.Margin = New System.Windows.Forms.Padding(0)
        Me.pic360CH.Name = "pic360CH"
        Me.pic360CH.Size = New System.Drawing.Size(32, 32)
        Me.pic360CH.TabIndex = 379
        Me.pic360CH.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pic360CH, "360")
        Me.pic360CH.Visible = False
        '
        'picTmallCH
        '
        Me.picTmallCH.BackColor = System.Drawing.Color.Transparent
        Me.picTmallCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTmallCH.Image = My.Resources.Resources.Tmall32
        Me.picTmallCH.Location = New System.Drawing.Point(347, 542)
        Me.picTmallCH.Margin = New System.Windows.Forms.Padding(0)
        Me.picTmallCH.Name = "picTmallCH"
        Me.picTmallCH.Size = New System.Drawing.Size(32, 32)
        Me.picTmallCH.TabIndex = 377
        Me.picTmallCH.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picTmallCH, "Tmall")
        Me.picTmallCH.Visible = False
        '
        'picHaoSouCH
        '
        Me.picHaoSouCH.BackColor = System.Drawing.Color.Transparent
        Me.picHaoSouCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picHaoSouCH.Image = My.Resources.Resources.Haosou1
        Me.picHaoSouCH.Location = New System.Drawing.Point(149, 542)
        Me.picHaoSouCH.Margin = New System.Windows.Forms.Padding(0)
        Me.picHaoSouCH.Name = "picHaoSouCH"
        Me.picHaoSouCH.Size = New System.Drawing.Size(32, 32)
        Me.picHaoSouCH.TabIndex = 376
        Me.picHaoSouCH.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picHaoSouCH, "Haosou")
        Me.picHaoSouCH.Visible = False
        '
        'picSina
        '
        Me.picSina.BackColor = System.Drawing.Color.Transparent
        Me.picSina.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSina.Image = My.Resources.Resources.sina32x32
        Me.picSina.Location = New System.Drawing.Point(227, 542)
        Me.picSina.Margin = New System.Windows.Forms.Padding(0)
        Me.picSina.Name = "picSina"
        Me.picSina.Size = New System.Drawing.Size(32, 32)
        Me.picSina.TabIndex = 375
        Me.picSina.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSina, "Sina")
        Me.picSina.Visible = False
        '
        'picWeiboCH
        '
        Me.picWeiboCH.BackColor = System.Drawing.Color.Black
        Me.picWeiboCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picWeiboCH.Image = My.Resources.Resources.weibo32
        Me.picWeiboCH.Location = New System.Drawing.Point(387, 542)
        Me.picWeiboCH.Margin = New System.Windows.Forms.Padding(0)
        Me.picWeiboCH.Name = "picWeiboCH"
        Me.picWeiboCH.Size = New System.Drawing.Size(32, 32)
        Me.picWeiboCH.TabIndex = 374
        Me.picWeiboCH.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWeiboCH, "Weibo")
        Me.picWeiboCH.Visible = False
        '
        'picQQ
        '
        Me.picQQ.BackColor = System.Drawing.Color.Transparent
        Me.picQQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picQQ.Image = My.Resources.Resources.qq32x32new
        Me.picQQ.Location = New System.Drawing.Point(187, 542)
        Me.picQQ.Margin = New System.Windows.Forms.Padding(0)
        Me.picQQ.Name = "picQQ"
        Me.picQQ.Size = New System.Drawing.Size(32, 32)
        Me.picQQ.TabIndex = 373
        Me.picQQ.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picQQ, "Qq")
        Me.picQQ.Visible = False
        '
        'picBaidu
        '
        Me.picBaidu.BackColor = System.Drawing.Color.White
        Me.picBaidu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBaidu.Image = My.Resources.Resources.Baidu32
        Me.picBaidu.Location = New System.Drawing.Point(29, 542)
        Me.picBaidu.Margin = New System.Windows.Forms.Padding(0)
        Me.picBaidu.Name = "picBaidu"
        Me.picBaidu.Size = New System.Drawing.Size(32, 32)
        Me.picBaidu.TabIndex = 372
        Me.picBaidu.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picBaidu, "Baidu")
        Me.picBaidu.Visible = False
        '
        'picMicrosoft
        '
        Me.picMicrosoft.BackColor = System.Drawing.Color.Transparent
        Me.picMicrosoft.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMicrosoft.Image = My.Resources.Resources.Microsoft32x32
        Me.picMicrosoft.Location = New System.Drawing.Point(269, 132)
        Me.picMicrosoft.Margin = New System.Windows.Forms.Padding(0)
        Me.picMicrosoft.Name = "picMicrosoft"
        Me.picMicrosoft.Size = New System.Drawing.Size(32, 32)
        Me.picMicrosoft.TabIndex = 354
        Me.picMicrosoft.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMicrosoft, "Microsoft")
        '
        'picMSN
        '
        Me.picMSN.BackColor = System.Drawing.Color.Blue
        Me.picMSN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picMSN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMSN.Image = My.Resources.Resources.MSN32x32
        Me.picMSN.Location = New System.Drawing.Point(309, 132)
        Me.picMSN.Margin = New System.Windows.Forms.Padding(0)
        Me.picMSN.Name = "picMSN"
        Me.picMSN.Size = New System.Drawing.Size(32, 32)
        Me.picMSN.TabIndex = 353
        Me.picMSN.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMSN, "MSN")
        '
        'picPinterest
        '
        Me.picPinterest.BackColor = System.Drawing.Color.Transparent
        Me.picPinterest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPinterest.Image = CType(resources.GetObject("picPinterest.Image"), System.Drawing.Image)
        Me.picPinterest.Location = New System.Drawing.Point(389, 132)
        Me.picPinterest.Margin = New System.Windows.Forms.Padding(0)
        Me.picPinterest.Name = "picPinterest"
        Me.picPinterest.Size = New System.Drawing.Size(32, 32)
        Me.picPinterest.TabIndex = 347
        Me.picPinterest.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picPinterest, "Pinterest")
        '
        'picEbay
        '
        Me.picEbay.BackColor = System.Drawing.Color.Transparent
        Me.picEbay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picEbay.Image = My.Resources.Resources.EbayGermany32
        Me.picEbay.Location = New System.Drawing.Point(109, 132)
        Me.picEbay.Margin = New System.Windows.Forms.Padding(0)
        Me.picEbay.Name = "picEbay"
        Me.picEbay.Size = New System.Drawing.Size(32, 32)
        Me.picEbay.TabIndex = 343
        Me.picEbay.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picEbay, "Ebay")
        '
        'picAsk
        '
        Me.picAsk.BackColor = System.Drawing.Color.Transparent
        Me.picAsk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picAsk.Image = CType(resources.GetObject("picAsk.Image"), System.Drawing.Image)
        Me.picAsk.Location = New System.Drawing.Point(69, 132)
        Me.picAsk.Margin = New System.Windows.Forms.Padding(0)
        Me.picAsk.Name = "picAsk"
        Me.picAsk.Size = New System.Drawing.Size(32, 32)
        Me.picAsk.TabIndex = 342
        Me.picAsk.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picAsk, "Ask")
        '
        'picLinkedIn
        '
        Me.picLinkedIn.BackColor = System.Drawing.Color.Transparent
        Me.picLinkedIn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLinkedIn.Image = CType(resources.GetObject("picLinkedIn.Image"), System.Drawing.Image)
        Me.picLinkedIn.Location = New System.Drawing.Point(229, 132)
        Me.picLinkedIn.Margin = New System.Windows.Forms.Padding(0)
        Me.picLinkedIn.Name = "picLinkedIn"
        Me.picLinkedIn.Size = New System.Drawing.Size(32, 32)
        Me.picLinkedIn.TabIndex = 341
        Me.picLinkedIn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picLinkedIn, "Linked In")
        '
        'picAmazon
        '
        Me.picAmazon.BackColor = System.Drawing.Color.Transparent
        Me.picAmazon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picAmazon.Image = My.Resources.Resources.amazon
        Me.picAmazon.Location = New System.Drawing.Point(29, 132)
        Me.picAmazon.Margin = New System.Windows.Forms.Padding(0)
        Me.picAmazon.Name = "picAmazon"
        Me.picAmazon.Size = New System.Drawing.Size(32, 32)
        Me.picAmazon.TabIndex = 328
        Me.picAmazon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picAmazon, "Amazon")
        '
        'picFaceBook
        '
        Me.picFaceBook.BackColor = System.Drawing.Color.Transparent
        Me.picFaceBook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picFaceBook.Image = CType(resources.GetObject("picFaceBook.Image"), System.Drawing.Image)
        Me.picFaceBook.Location = New System.Drawing.Point(149, 132)
        Me.picFaceBook.Margin = New System.Windows.Forms.Padding(0)
        Me.picFaceBook.Name = "picFaceBook"
        Me.picFaceBook.Size = New System.Drawing.Size(32, 32)
        Me.picFaceBook.TabIndex = 325
        Me.picFaceBook.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picFaceBook, "Facebook")
        '
        'picTwitter
        '
        Me.picTwitter.BackColor = System.Drawing.Color.Transparent
        Me.picTwitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTwitter.Image = CType(resources.GetObject("picTwitter.Image"), System.Drawing.Image)
        Me.picTwitter.Location = New System.Drawing.Point(469, 132)
        Me.picTwitter.Margin = New System.Windows.Forms.Padding(0)
        Me.picTwitter.Name = "picTwitter"
        Me.picTwitter.Size = New System.Drawing.Size(32, 32)
        Me.picTwitter.TabIndex = 318
        Me.picTwitter.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picTwitter, "Twitter")
        '
        'picTaoBao
        '
        Me.picTaoBao.BackColor = System.Drawing.Color.Transparent
        Me.picTaoBao.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTaoBao.Image = My.Resources.Resources.taobao32x32
        Me.picTaoBao.Location = New System.Drawing.Point(307, 542)
        Me.picTaoBao.Margin = New System.Windows.Forms.Padding(0)
        Me.picTaoBao.Name = "picTaoBao"
        Me.picTaoBao.Size = New System.Drawing.Size(32, 32)
        Me.picTaoBao.TabIndex = 378
        Me.picTaoBao.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picTaoBao, "TaoBao")
        Me.picTaoBao.Visible = False
        '
        'ContextBanksUSA
        '
        Me.ContextBanksUSA.BackColor = System.Drawing.SystemColors.Control
        Me.ContextBanksUSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextBanksUSA.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextBanksUSA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowitworksBankToolStripMenuItem, Me.ToolStripSeparator57, Me.BankOfAmericaToolStripMenuItem, Me.ChaseToolStripMenuItem, Me.CitiToolStripMenuItem, Me.ForbesToolStripMenuItem, Me.WellsFargoToolStripMenuItem, Me.ToolStripSeparator56, Me.NoBankUSAToolStripMenuItem})
        Me.ContextBanksUSA.Name = "ContextMyPc"
        Me.ContextBanksUSA.Size = New System.Drawing.Size(333, 282)
        '
        'HowitworksBankToolStripMenuItem
        '
        Me.HowitworksBankToolStripMenuItem.Image = My.Resources.Resources.bank32
        Me.HowitworksBankToolStripMenuItem.Name = "HowitworksBankToolStripMenuItem"
        Me.HowitworksBankToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.HowitworksBankToolStripMenuItem.Text = "How does it work. (click)"
        '
        'ToolStripSeparator57
        '
        Me.ToolStripSeparator57.Name = "ToolStripSeparator57"
        Me.ToolStripSeparator57.Size = New System.Drawing.Size(329, 6)
        '
        'BankOfAmericaToolStripMenuItem
        '
        Me.BankOfAmericaToolStripMenuItem.Image = My.Resources.Resources.boaUSA
        Me.BankOfAmericaToolStripMenuItem.Name = "BankOfAmericaToolStripMenuItem"
        Me.BankOfAmericaToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.BankOfAmericaToolStripMenuItem.Text = "Bank of America"
        '
        'ChaseToolStripMenuItem
        '
        Me.ChaseToolStripMenuItem.Image = My.Resources.Resources.chase32
        Me.ChaseToolStripMenuItem.Name = "ChaseToolStripMenuItem"
        Me.ChaseToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.ChaseToolStripMenuItem.Text = "Chase Bank"
        '
        'CitiToolStripMenuItem
        '
        Me.CitiToolStripMenuItem.Image = My.Resources.Resources.citi32
        Me.CitiToolStripMenuItem.Name = "CitiToolStripMenuItem"
        Me.CitiToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.CitiToolStripMenuItem.Text = "Citi Bank"
        '
        'ForbesToolStripMenuItem
        '
        Me.ForbesToolStripMenuItem.Image = My.Resources.Resources.forbes32
        Me.ForbesToolStripMenuItem.Name = "ForbesToolStripMenuItem"
        Me.ForbesToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.ForbesToolStripMenuItem.Text = "Forbes"
        '
        'WellsFargoToolStripMenuItem
        '
        Me.WellsFargoToolStripMenuItem.Image = My.Resources.Resources.wellsfargo32
        Me.WellsFargoToolStripMenuItem.Name = "WellsFargoToolStripMenuItem"
        Me.WellsFargoToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.WellsFargoToolStripMenuItem.Text = "Wells Fargo"
        '
        'ToolStripSeparator56
        '
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        Me.ToolStripSeparator56.Size = New System.Drawing.Size(329, 6)
        '
        'NoBankUSAToolStripMenuItem
        '
        Me.NoBankUSAToolStripMenuItem.Image = My.Resources.Resources.bank32
        Me.NoBankUSAToolStripMenuItem.Name = "NoBankUSAToolStripMenuItem"
        Me.NoBankUSAToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.NoBankUSAToolStripMenuItem.Text = "No Bank"
        '
        'ContextNewsUSA
        '
        Me.ContextNewsUSA.BackColor = System.Drawing.SystemColors.Control
        Me.ContextNewsUSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextNewsUSA.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextNewsUSA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowitworksNewsToolStripMenuItem, Me.ToolStripSeparator59, Me.CNNToolStripMenuItem, Me.FoxNewsToolStripMenuItem, Me.HuffingtonPostToolStripMenuItem, Me.TheGuardianToolStripMenuItem, Me.NYtimesToolStripMenuItem, Me.ToolStripSeparator55, Me.NoNewsUSAToolStripMenuItem})
        Me.ContextNewsUSA.Name = "ContextMyPc"
        Me.ContextNewsUSA.Size = New System.Drawing.Size(333, 282)
        '
        'HowitworksNewsToolStripMenuItem
        '
        Me.HowitworksNewsToolStripMenuItem.Image = My.Resources.Resources.bank32
        Me.HowitworksNewsToolStripMenuItem.Name = "HowitworksNewsToolStripMenuItem"
        Me.HowitworksNewsToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.HowitworksNewsToolStripMenuItem.Text = "How does it work. (click)"
        '
        'ToolStripSeparator59
        '
        Me.ToolStripSeparator59.Name = "ToolStripSeparator59"
        Me.ToolStripSeparator59.Size = New System.Drawing.Size(329, 6)
        '
        'CNNToolStripMenuItem
        '
        Me.CNNToolStripMenuItem.Image = My.Resources.Resources.cnn32
        Me.CNNToolStripMenuItem.Name = "CNNToolStripMenuItem"
        Me.CNNToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.CNNToolStripMenuItem.Text = "CNN"
        '
        'FoxNewsToolStripMenuItem
        '
        Me.FoxNewsToolStripMenuItem.Image = My.Resources.Resources.foxnews
        Me.FoxNewsToolStripMenuItem.Name = "FoxNewsToolStripMenuItem"
        Me.FoxNewsToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.FoxNewsToolStripMenuItem.Text = "Fox News"
        '
        'HuffingtonPostToolStripMenuItem
        '
        Me.HuffingtonPostToolStripMenuItem.Image = My.Resources.Resources.huffingtonpost32
        Me.HuffingtonPostToolStripMenuItem.Name = "HuffingtonPostToolStripMenuItem"
        Me.HuffingtonPostToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.HuffingtonPostToolStripMenuItem.Text = "HuffingtonPost"
        '
        'TheGuardianToolStripMenuItem
        '
        Me.TheGuardianToolStripMenuItem.Image = My.Resources.Resources.theguardian32
        Me.TheGuardianToolStripMenuItem.Name = "TheGuardianToolStripMenuItem"
        Me.TheGuardianToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.TheGuardianToolStripMenuItem.Text = "TheGuardian"
        '
        'NYtimesToolStripMenuItem
        '
        Me.NYtimesToolStripMenuItem.Image = My.Resources.Resources.nyTimes32
        Me.NYtimesToolStripMenuItem.Name = "NYtimesToolStripMenuItem"
        Me.NYtimesToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.NYtimesToolStripMenuItem.Text = "NY Times"
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(329, 6)
        '
        'NoNewsUSAToolStripMenuItem
        '
        Me.NoNewsUSAToolStripMenuItem.Image = My.Resources.Resources.news32
        Me.NoNewsUSAToolStripMenuItem.Name = "NoNewsUSAToolStripMenuItem"
        Me.NoNewsUSAToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.NoNewsUSAToolStripMenuItem.Text = "No News"
        '
        'ContextStoresUSA
        '
        Me.ContextStoresUSA.BackColor = System.Drawing.SystemColors.Control
        Me.ContextStoresUSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextStoresUSA.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextStoresUSA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowitworksStoresToolStripMenuItem, Me.ToolStripSeparator58, Me.BestBuyToolStripMenuItem, Me.HomeDepotToolStripMenuItem, Me.IkeaToolStripMenuItem, Me.TargetToolStripMenuItem, Me.WalmartToolStripMenuItem, Me.ToolStripSeparator54, Me.NoStoreUSAToolStripMenuItem})
        Me.ContextStoresUSA.Name = "ContextMyPc"
        Me.ContextStoresUSA.Size = New System.Drawing.Size(333, 282)
        '
        'HowitworksStoresToolStripMenuItem
        '
        Me.HowitworksStoresToolStripMenuItem.Image = My.Resources.Resources.bank32
        Me.HowitworksStoresToolStripMenuItem.Name = "HowitworksStoresToolStripMenuItem"
        Me.HowitworksStoresToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
    End Sub

End Class
