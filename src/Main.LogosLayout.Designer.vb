Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.PicCraigsListUS.Margin = New System.Windows.Forms.Padding(0)
        Me.PicCraigsListUS.Name = "PicCraigsListUS"
        Me.PicCraigsListUS.Size = New System.Drawing.Size(32, 32)
        Me.PicCraigsListUS.TabIndex = 524
        Me.PicCraigsListUS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCraigsListUS, "Craigs List")
        Me.PicCraigsListUS.Visible = False
        '
        'PicgoUS
        '
        Me.PicgoUS.BackColor = System.Drawing.Color.Transparent
        Me.PicgoUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicgoUS.Image = Global.GoWorld.My.Resources.Resources.GO32
        Me.PicgoUS.Location = New System.Drawing.Point(229, 510)
        Me.PicgoUS.Margin = New System.Windows.Forms.Padding(0)
        Me.PicgoUS.Name = "PicgoUS"
        Me.PicgoUS.Size = New System.Drawing.Size(32, 32)
        Me.PicgoUS.TabIndex = 523
        Me.PicgoUS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicgoUS, "GO Disney")
        Me.PicgoUS.Visible = False
        '
        'PicTumblrUS
        '
        Me.PicTumblrUS.BackColor = System.Drawing.Color.Black
        Me.PicTumblrUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTumblrUS.Image = Global.GoWorld.My.Resources.Resources.tumblr32
        Me.PicTumblrUS.Location = New System.Drawing.Point(389, 510)
        Me.PicTumblrUS.Margin = New System.Windows.Forms.Padding(0)
        Me.PicTumblrUS.Name = "PicTumblrUS"
        Me.PicTumblrUS.Size = New System.Drawing.Size(32, 32)
        Me.PicTumblrUS.TabIndex = 522
        Me.PicTumblrUS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicTumblrUS, "Tumblr")
        Me.PicTumblrUS.Visible = False
        '
        'PicESPNgoUS
        '
        Me.PicESPNgoUS.BackColor = System.Drawing.Color.Black
        Me.PicESPNgoUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicESPNgoUS.Image = Global.GoWorld.My.Resources.Resources.ESPNgo32
        Me.PicESPNgoUS.Location = New System.Drawing.Point(189, 510)
        Me.PicESPNgoUS.Margin = New System.Windows.Forms.Padding(0)
        Me.PicESPNgoUS.Name = "PicESPNgoUS"
        Me.PicESPNgoUS.Size = New System.Drawing.Size(32, 32)
        Me.PicESPNgoUS.TabIndex = 521
        Me.PicESPNgoUS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicESPNgoUS, "ESPN")
        Me.PicESPNgoUS.Visible = False
        '
        'PicImgurUS
        '
        Me.PicImgurUS.BackColor = System.Drawing.Color.Transparent
        Me.PicImgurUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicImgurUS.Image = Global.GoWorld.My.Resources.Resources.imgur32
        Me.PicImgurUS.Location = New System.Drawing.Point(309, 510)
        Me.PicImgurUS.Margin = New System.Windows.Forms.Padding(0)
        Me.PicImgurUS.Name = "PicImgurUS"
        Me.PicImgurUS.Size = New System.Drawing.Size(32, 32)
        Me.PicImgurUS.TabIndex = 526
        Me.PicImgurUS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicImgurUS, "imgur")
        Me.PicImgurUS.Visible = False
        '
        'PicBOMau
        '
        Me.PicBOMau.BackColor = System.Drawing.Color.DimGray
        Me.PicBOMau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBOMau.Image = Global.GoWorld.My.Resources.Resources.BomAU
        Me.PicBOMau.Location = New System.Drawing.Point(69, 478)
        Me.PicBOMau.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBOMau.Name = "PicBOMau"
        Me.PicBOMau.Size = New System.Drawing.Size(32, 32)
        Me.PicBOMau.TabIndex = 508
        Me.PicBOMau.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBOMau, "BOM")
        Me.PicBOMau.Visible = False
        '
        'PicNewsAU
        '
        Me.PicNewsAU.BackColor = System.Drawing.Color.Black
        Me.PicNewsAU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicNewsAU.Image = Global.GoWorld.My.Resources.Resources.newsAU
        Me.PicNewsAU.Location = New System.Drawing.Point(309, 478)
        Me.PicNewsAU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicNewsAU.Name = "PicNewsAU"
        Me.PicNewsAU.Size = New System.Drawing.Size(32, 32)
        Me.PicNewsAU.TabIndex = 507
        Me.PicNewsAU.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicNewsAU, "News")
        Me.PicNewsAU.Visible = False
        '
        'PicLADbibleAU
        '
        Me.PicLADbibleAU.BackColor = System.Drawing.Color.Black
        Me.PicLADbibleAU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLADbibleAU.Image = Global.GoWorld.My.Resources.Resources.LADbibleAU
        Me.PicLADbibleAU.Location = New System.Drawing.Point(469, 478)
        Me.PicLADbibleAU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicLADbibleAU.Name = "PicLADbibleAU"
        Me.PicLADbibleAU.Size = New System.Drawing.Size(32, 32)
        Me.PicLADbibleAU.TabIndex = 506
        Me.PicLADbibleAU.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicLADbibleAU, "LAD bible")
        Me.PicLADbibleAU.Visible = False
        '
        'PicSeekAU
        '
        Me.PicSeekAU.BackColor = System.Drawing.Color.Transparent
        Me.PicSeekAU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeekAU.Image = Global.GoWorld.My.Resources.Resources.seekAU
        Me.PicSeekAU.Location = New System.Drawing.Point(389, 478)
        Me.PicSeekAU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSeekAU.Name = "PicSeekAU"
        Me.PicSeekAU.Size = New System.Drawing.Size(32, 32)
        Me.PicSeekAU.TabIndex = 504
        Me.PicSeekAU.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSeekAU, "Seek")
        Me.PicSeekAU.Visible = False
        '
        'PicCommBankAU
        '
        Me.PicCommBankAU.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PicCommBankAU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCommBankAU.Image = Global.GoWorld.My.Resources.Resources.commbankAU
        Me.PicCommBankAU.Location = New System.Drawing.Point(109, 478)
        Me.PicCommBankAU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicCommBankAU.Name = "PicCommBankAU"
        Me.PicCommBankAU.Size = New System.Drawing.Size(32, 32)
        Me.PicCommBankAU.TabIndex = 503
        Me.PicCommBankAU.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCommBankAU, "Comm Bank")
        Me.PicCommBankAU.Visible = False
        '
        'PicGumtreeAU
        '
        Me.PicGumtreeAU.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PicGumtreeAU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGumtreeAU.Image = Global.GoWorld.My.Resources.Resources.gumtreeAU
        Me.PicGumtreeAU.Location = New System.Drawing.Point(269, 478)
        Me.PicGumtreeAU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGumtreeAU.Name = "PicGumtreeAU"
        Me.PicGumtreeAU.Size = New System.Drawing.Size(32, 32)
        Me.PicGumtreeAU.TabIndex = 502
        Me.PicGumtreeAU.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGumtreeAU, "Gumtree")
        Me.PicGumtreeAU.Visible = False
        '
        'PicSMHau
        '
        Me.PicSMHau.BackColor = System.Drawing.Color.Black
        Me.PicSMHau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSMHau.Image = Global.GoWorld.My.Resources.Resources.smhAU
        Me.PicSMHau.Location = New System.Drawing.Point(429, 478)
        Me.PicSMHau.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSMHau.Name = "PicSMHau"
        Me.PicSMHau.Size = New System.Drawing.Size(32, 32)
        Me.PicSMHau.TabIndex = 501
        Me.PicSMHau.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSMHau, "SMH")
        Me.PicSMHau.Visible = False
        '
        'PicDiplyAU
        '
        Me.PicDiplyAU.BackColor = System.Drawing.Color.Black
        Me.PicDiplyAU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDiplyAU.Image = Global.GoWorld.My.Resources.Resources.diply
        Me.PicDiplyAU.Location = New System.Drawing.Point(149, 478)
        Me.PicDiplyAU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicDiplyAU.Name = "PicDiplyAU"
        Me.PicDiplyAU.Size = New System.Drawing.Size(32, 32)
        Me.PicDiplyAU.TabIndex = 500
        Me.PicDiplyAU.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDiplyAU, "Diply")
        Me.PicDiplyAU.Visible = False
        '
        'PicABCau
        '
        Me.PicABCau.BackColor = System.Drawing.Color.Gray
        Me.PicABCau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicABCau.Image = Global.GoWorld.My.Resources.Resources.abcAU
        Me.PicABCau.Location = New System.Drawing.Point(29, 478)
        Me.PicABCau.Margin = New System.Windows.Forms.Padding(0)
        Me.PicABCau.Name = "PicABCau"
        Me.PicABCau.Size = New System.Drawing.Size(32, 32)
        Me.PicABCau.TabIndex = 499
        Me.PicABCau.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicABCau, "ABC")
        Me.PicABCau.Visible = False
        '
        'PicRealEstateAU
        '
        Me.PicRealEstateAU.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PicRealEstateAU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicRealEstateAU.Image = Global.GoWorld.My.Resources.Resources.realestateAU
        Me.PicRealEstateAU.Location = New System.Drawing.Point(349, 478)
        Me.PicRealEstateAU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicRealEstateAU.Name = "PicRealEstateAU"
        Me.PicRealEstateAU.Size = New System.Drawing.Size(32, 32)
        Me.PicRealEstateAU.TabIndex = 505
        Me.PicRealEstateAU.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicRealEstateAU, "Real Estate")
        Me.PicRealEstateAU.Visible = False
        '
        'PicInstagram
        '
        Me.PicInstagram.BackColor = System.Drawing.Color.Transparent
        Me.PicInstagram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicInstagram.Image = Global.GoWorld.My.Resources.Resources.Instagram32
        Me.PicInstagram.Location = New System.Drawing.Point(189, 132)
        Me.PicInstagram.Margin = New System.Windows.Forms.Padding(0)
        Me.PicInstagram.Name = "PicInstagram"
        Me.PicInstagram.Size = New System.Drawing.Size(32, 32)
        Me.PicInstagram.TabIndex = 498
        Me.PicInstagram.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicInstagram, "Instagram")
        '
        'PicUnamMX
        '
        Me.PicUnamMX.BackColor = System.Drawing.Color.White
        Me.PicUnamMX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicUnamMX.Image = Global.GoWorld.My.Resources.Resources.Unam32
        Me.PicUnamMX.Location = New System.Drawing.Point(389, 829)
        Me.PicUnamMX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicUnamMX.Name = "PicUnamMX"
        Me.PicUnamMX.Size = New System.Drawing.Size(32, 32)
        Me.PicUnamMX.TabIndex = 497
        Me.PicUnamMX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicUnamMX, "UNAM")
        Me.PicUnamMX.Visible = False
        '
        'PicEluniversalMX
        '
        Me.PicEluniversalMX.BackColor = System.Drawing.Color.Transparent
        Me.PicEluniversalMX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEluniversalMX.Image = Global.GoWorld.My.Resources.Resources.ElUniversal32
        Me.PicEluniversalMX.Location = New System.Drawing.Point(109, 829)
        Me.PicEluniversalMX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicEluniversalMX.Name = "PicEluniversalMX"
        Me.PicEluniversalMX.Size = New System.Drawing.Size(32, 32)
        Me.PicEluniversalMX.TabIndex = 496
        Me.PicEluniversalMX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEluniversalMX, "EL UNIVERSAL")
        Me.PicEluniversalMX.Visible = False
        '
        'PicAmazonMX
        '
        Me.PicAmazonMX.BackColor = System.Drawing.Color.Transparent
        Me.PicAmazonMX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmazonMX.Image = Global.GoWorld.My.Resources.Resources.AmazonGermany32
        Me.PicAmazonMX.Location = New System.Drawing.Point(29, 829)
        Me.PicAmazonMX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmazonMX.Name = "PicAmazonMX"
        Me.PicAmazonMX.Size = New System.Drawing.Size(32, 32)
        Me.PicAmazonMX.TabIndex = 495
        Me.PicAmazonMX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmazonMX, "Amazon (Mexico)")
        Me.PicAmazonMX.Visible = False
        '
        'PicMercadolibreMX
        '
        Me.PicMercadolibreMX.BackColor = System.Drawing.Color.Black
        Me.PicMercadolibreMX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMercadolibreMX.Image = Global.GoWorld.My.Resources.Resources.mercado32
        Me.PicMercadolibreMX.Location = New System.Drawing.Point(227, 829)
        Me.PicMercadolibreMX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMercadolibreMX.Name = "PicMercadolibreMX"
        Me.PicMercadolibreMX.Size = New System.Drawing.Size(32, 32)
        Me.PicMercadolibreMX.TabIndex = 493
        Me.PicMercadolibreMX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMercadolibreMX, "mercado libre")
        Me.PicMercadolibreMX.Visible = False
        '
        'PicSegundamanoMX
        '
        Me.PicSegundamanoMX.BackColor = System.Drawing.Color.Black
        Me.PicSegundamanoMX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSegundamanoMX.Image = Global.GoWorld.My.Resources.Resources.Segundamano32
        Me.PicSegundamanoMX.Location = New System.Drawing.Point(309, 832)
        Me.PicSegundamanoMX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSegundamanoMX.Name = "PicSegundamanoMX"
        Me.PicSegundamanoMX.Size = New System.Drawing.Size(32, 32)
        Me.PicSegundamanoMX.TabIndex = 492
        Me.PicSegundamanoMX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSegundamanoMX, "segundamano")
        Me.PicSegundamanoMX.Visible = False
        '
        'PicReimageplusMX
        '
        Me.PicReimageplusMX.BackColor = System.Drawing.Color.Transparent
        Me.PicReimageplusMX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReimageplusMX.Image = Global.GoWorld.My.Resources.Resources.Reimageplus32
        Me.PicReimageplusMX.Location = New System.Drawing.Point(269, 829)
        Me.PicReimageplusMX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicReimageplusMX.Name = "PicReimageplusMX"
        Me.PicReimageplusMX.Size = New System.Drawing.Size(32, 32)
        Me.PicReimageplusMX.TabIndex = 491
        Me.PicReimageplusMX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicReimageplusMX, "reimage")
        Me.PicReimageplusMX.Visible = False
        '
        'PicDebateMX
        '
        Me.PicDebateMX.BackColor = System.Drawing.Color.Transparent
        Me.PicDebateMX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDebateMX.Image = Global.GoWorld.My.Resources.Resources.Debate32
        Me.PicDebateMX.Location = New System.Drawing.Point(69, 829)
        Me.PicDebateMX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicDebateMX.Name = "PicDebateMX"
        Me.PicDebateMX.Size = New System.Drawing.Size(32, 32)
        Me.PicDebateMX.TabIndex = 490
        Me.PicDebateMX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDebateMX, "EL DEBATE")
        Me.PicDebateMX.Visible = False
        '
        'PicLinioMX
        '
        Me.PicLinioMX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PicLinioMX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLinioMX.Image = Global.GoWorld.My.Resources.Resources.Linio32
        Me.PicLinioMX.Location = New System.Drawing.Point(189, 829)
        Me.PicLinioMX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicLinioMX.Name = "PicLinioMX"
        Me.PicLinioMX.Size = New System.Drawing.Size(32, 32)
        Me.PicLinioMX.TabIndex = 489
        Me.PicLinioMX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicLinioMX, "Linio")
        Me.PicLinioMX.Visible = False
        '
        'PicGoogleMX
        '
        Me.PicGoogleMX.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleMX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleMX.Image = CType(resources.GetObject("PicGoogleMX.Image"), System.Drawing.Image)
        Me.PicGoogleMX.Location = New System.Drawing.Point(149, 829)
        Me.PicGoogleMX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleMX.Name = "PicGoogleMX"
        Me.PicGoogleMX.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleMX.TabIndex = 488
        Me.PicGoogleMX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleMX, "Google (Mexico)")
        Me.PicGoogleMX.Visible = False
        '
        'PicSopitasMX
        '
        Me.PicSopitasMX.BackColor = System.Drawing.Color.Transparent
        Me.PicSopitasMX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSopitasMX.Image = Global.GoWorld.My.Resources.Resources.Sopitas32
        Me.PicSopitasMX.Location = New System.Drawing.Point(347, 829)
        Me.PicSopitasMX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSopitasMX.Name = "PicSopitasMX"
        Me.PicSopitasMX.Size = New System.Drawing.Size(32, 32)
        Me.PicSopitasMX.TabIndex = 494
        Me.PicSopitasMX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSopitasMX, "SOPITAS")
        Me.PicSopitasMX.Visible = False
        '
        'PicReddit
        '
        Me.PicReddit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PicReddit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReddit.Image = Global.GoWorld.My.Resources.Resources.reddit32
        Me.PicReddit.Location = New System.Drawing.Point(429, 132)
        Me.PicReddit.Margin = New System.Windows.Forms.Padding(0)
        Me.PicReddit.Name = "PicReddit"
        Me.PicReddit.Size = New System.Drawing.Size(32, 32)
        Me.PicReddit.TabIndex = 487
        Me.PicReddit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicReddit, "reddit")
        '
        'PicNetflix
        '
        Me.PicNetflix.BackColor = System.Drawing.Color.Transparent
        Me.PicNetflix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicNetflix.Image = Global.GoWorld.My.Resources.Resources.netflix
        Me.PicNetflix.Location = New System.Drawing.Point(349, 132)
        Me.PicNetflix.Margin = New System.Windows.Forms.Padding(0)
        Me.PicNetflix.Name = "PicNetflix"
        Me.PicNetflix.Size = New System.Drawing.Size(32, 32)
        Me.PicNetflix.TabIndex = 486
        Me.PicNetflix.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicNetflix, "Netflix")
        '
        'PicGoogleBR
        '
        Me.PicGoogleBR.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleBR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleBR.Image = Global.GoWorld.My.Resources.Resources.google
        Me.PicGoogleBR.Location = New System.Drawing.Point(229, 798)
        Me.PicGoogleBR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleBR.Name = "PicGoogleBR"
        Me.PicGoogleBR.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleBR.TabIndex = 485
        Me.PicGoogleBR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleBR, "Google (Brazil)")
        Me.PicGoogleBR.Visible = False
        '
        'PicOlxBR
        '
        Me.PicOlxBR.BackColor = System.Drawing.Color.Black
        Me.PicOlxBR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOlxBR.Image = Global.GoWorld.My.Resources.Resources.Olx32
        Me.PicOlxBR.Location = New System.Drawing.Point(309, 798)
        Me.PicOlxBR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOlxBR.Name = "PicOlxBR"
        Me.PicOlxBR.Size = New System.Drawing.Size(32, 32)
        Me.PicOlxBR.TabIndex = 484
        Me.PicOlxBR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicOlxBR, "OLX")
        Me.PicOlxBR.Visible = False
        '
        'PicReclameaquiBR
        '
        Me.PicReclameaquiBR.BackColor = System.Drawing.Color.Black
        Me.PicReclameaquiBR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReclameaquiBR.Image = Global.GoWorld.My.Resources.Resources.Reclameaqui32
        Me.PicReclameaquiBR.Location = New System.Drawing.Point(349, 798)
        Me.PicReclameaquiBR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicReclameaquiBR.Name = "PicReclameaquiBR"
        Me.PicReclameaquiBR.Size = New System.Drawing.Size(32, 32)
        Me.PicReclameaquiBR.TabIndex = 483
        Me.PicReclameaquiBR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicReclameaquiBR, "Reclameaqui")
        Me.PicReclameaquiBR.Visible = False
        '
        'PicUolBR
        '
        Me.PicUolBR.BackColor = System.Drawing.Color.Transparent
        Me.PicUolBR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicUolBR.Image = Global.GoWorld.My.Resources.Resources.uol32
        Me.PicUolBR.Location = New System.Drawing.Point(389, 798)
        Me.PicUolBR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicUolBR.Name = "PicUolBR"
        Me.PicUolBR.Size = New System.Drawing.Size(32, 32)
        Me.PicUolBR.TabIndex = 482
        Me.PicUolBR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicUolBR, "UOL")
        Me.PicUolBR.Visible = False
        '
        'PicCaixaBR
        '
        Me.PicCaixaBR.BackColor = System.Drawing.Color.Transparent
        Me.PicCaixaBR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCaixaBR.Image = Global.GoWorld.My.Resources.Resources.Caixa32
        Me.PicCaixaBR.Location = New System.Drawing.Point(109, 798)
        Me.PicCaixaBR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicCaixaBR.Name = "PicCaixaBR"
        Me.PicCaixaBR.Size = New System.Drawing.Size(32, 32)
        Me.PicCaixaBR.TabIndex = 481
        Me.PicCaixaBR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCaixaBR, "Caixa")
        Me.PicCaixaBR.Visible = False
        '
        'PicFatosdesconhecidosBR
        '
        Me.PicFatosdesconhecidosBR.BackColor = System.Drawing.Color.Transparent
        Me.PicFatosdesconhecidosBR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicFatosdesconhecidosBR.Image = Global.GoWorld.My.Resources.Resources.Fatosdesconhecidos32
        Me.PicFatosdesconhecidosBR.Location = New System.Drawing.Point(149, 798)
        Me.PicFatosdesconhecidosBR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicFatosdesconhecidosBR.Name = "PicFatosdesconhecidosBR"
        Me.PicFatosdesconhecidosBR.Size = New System.Drawing.Size(32, 32)
        Me.PicFatosdesconhecidosBR.TabIndex = 480
        Me.PicFatosdesconhecidosBR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicFatosdesconhecidosBR, "Fatosdesconhecidos")
        Me.PicFatosdesconhecidosBR.Visible = False
        '
        'PicAmericanasBR
        '
        Me.PicAmericanasBR.BackColor = System.Drawing.Color.Transparent
        Me.PicAmericanasBR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmericanasBR.Image = Global.GoWorld.My.Resources.Resources.Americanas32
        Me.PicAmericanasBR.Location = New System.Drawing.Point(69, 798)
        Me.PicAmericanasBR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmericanasBR.Name = "PicAmericanasBR"
        Me.PicAmericanasBR.Size = New System.Drawing.Size(32, 32)
        Me.PicAmericanasBR.TabIndex = 479
        Me.PicAmericanasBR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmericanasBR, "Americanas")
        Me.PicAmericanasBR.Visible = False
        '
        'PicMercadolivreBR
        '
        Me.PicMercadolivreBR.BackColor = System.Drawing.Color.Black
        Me.PicMercadolivreBR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMercadolivreBR.Image = Global.GoWorld.My.Resources.Resources.mercado32
        Me.PicMercadolivreBR.Location = New System.Drawing.Point(269, 798)
        Me.PicMercadolivreBR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMercadolivreBR.Name = "PicMercadolivreBR"
        Me.PicMercadolivreBR.Size = New System.Drawing.Size(32, 32)
        Me.PicMercadolivreBR.TabIndex = 478
        Me.PicMercadolivreBR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMercadolivreBR, "Mercadolivre")
        Me.PicMercadolivreBR.Visible = False
        '
        'PicAbrilBR
        '
        Me.PicAbrilBR.BackColor = System.Drawing.Color.Black
        Me.PicAbrilBR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAbrilBR.Image = Global.GoWorld.My.Resources.Resources.Abril32
        Me.PicAbrilBR.Location = New System.Drawing.Point(29, 798)
        Me.PicAbrilBR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAbrilBR.Name = "PicAbrilBR"
        Me.PicAbrilBR.Size = New System.Drawing.Size(32, 32)
        Me.PicAbrilBR.TabIndex = 477
        Me.PicAbrilBR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAbrilBR, "Abril")
        Me.PicAbrilBR.Visible = False
        '
        'PicGloboBR
        '
        Me.PicGloboBR.BackColor = System.Drawing.Color.Transparent
        Me.PicGloboBR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGloboBR.Image = Global.GoWorld.My.Resources.Resources.Globo32
        Me.PicGloboBR.Location = New System.Drawing.Point(189, 798)
        Me.PicGloboBR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGloboBR.Name = "PicGloboBR"
        Me.PicGloboBR.Size = New System.Drawing.Size(32, 32)
        Me.PicGloboBR.TabIndex = 476
        Me.PicGloboBR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGloboBR, "Globo")
        Me.PicGloboBR.Visible = False
        '
        'PicMarcaES
        '
        Me.PicMarcaES.BackColor = System.Drawing.Color.Transparent
        Me.PicMarcaES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMarcaES.Image = Global.GoWorld.My.Resources.Resources.marca32
        Me.PicMarcaES.Location = New System.Drawing.Point(349, 766)
        Me.PicMarcaES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMarcaES.Name = "PicMarcaES"
        Me.PicMarcaES.Size = New System.Drawing.Size(32, 32)
        Me.PicMarcaES.TabIndex = 468
        Me.PicMarcaES.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMarcaES, "Marca")
        Me.PicMarcaES.Visible = False
        '
        'PicMilanunciosES
        '
        Me.PicMilanunciosES.BackColor = System.Drawing.Color.White
        Me.PicMilanunciosES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMilanunciosES.Image = Global.GoWorld.My.Resources.Resources.Milanuncios32
        Me.PicMilanunciosES.Location = New System.Drawing.Point(389, 766)
        Me.PicMilanunciosES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMilanunciosES.Name = "PicMilanunciosES"
        Me.PicMilanunciosES.Size = New System.Drawing.Size(32, 32)
        Me.PicMilanunciosES.TabIndex = 467
        Me.PicMilanunciosES.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMilanunciosES, "Milanuncio")
        Me.PicMilanunciosES.Visible = False
        '
        'PicElCorteInglesES
        '
        Me.PicElCorteInglesES.BackColor = System.Drawing.Color.Black
        Me.PicElCorteInglesES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicElCorteInglesES.Image = Global.GoWorld.My.Resources.Resources.elcorteingles32
        Me.PicElCorteInglesES.Location = New System.Drawing.Point(189, 766)
        Me.PicElCorteInglesES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicElCorteInglesES.Name = "PicElCorteInglesES"
        Me.PicElCorteInglesES.Size = New System.Drawing.Size(32, 32)
        Me.PicElCorteInglesES.TabIndex = 466
        Me.PicElCorteInglesES.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicElCorteInglesES, "El Corte Ingles")
        Me.PicElCorteInglesES.Visible = False
        '
        'PicGoogleES
        '
        Me.PicGoogleES.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicGoogleES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleES.Image = CType(resources.GetObject("PicGoogleES.Image"), System.Drawing.Image)
        Me.PicGoogleES.Location = New System.Drawing.Point(309, 766)
        Me.PicGoogleES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleES.Name = "PicGoogleES"
        Me.PicGoogleES.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleES.TabIndex = 465
        Me.PicGoogleES.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleES, "Google (Spain)")
        Me.PicGoogleES.Visible = False
        '
        'PicElmundoES
        '
        Me.PicElmundoES.BackColor = System.Drawing.Color.Black
        Me.PicElmundoES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicElmundoES.Image = Global.GoWorld.My.Resources.Resources.elmundo32
        Me.PicElmundoES.Location = New System.Drawing.Point(229, 766)
        Me.PicElmundoES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicElmundoES.Name = "PicElmundoES"
        Me.PicElmundoES.Size = New System.Drawing.Size(32, 32)
        Me.PicElmundoES.TabIndex = 464
        Me.PicElmundoES.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicElmundoES, "El Mundo")
        Me.PicElmundoES.Visible = False
        '
        'PicElpaisES
        '
        Me.PicElpaisES.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicElpaisES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicElpaisES.Image = Global.GoWorld.My.Resources.Resources.Elpais32
        Me.PicElpaisES.Location = New System.Drawing.Point(269, 766)
        Me.PicElpaisES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicElpaisES.Name = "PicElpaisES"
        Me.PicElpaisES.Size = New System.Drawing.Size(32, 32)
        Me.PicElpaisES.TabIndex = 463
        Me.PicElpaisES.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicElpaisES, "EL PAIS")
        Me.PicElpaisES.Visible = False
        '
        'PicAsES
        '
        Me.PicAsES.BackColor = System.Drawing.Color.Transparent
        Me.PicAsES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAsES.Image = Global.GoWorld.My.Resources.Resources.As32
        Me.PicAsES.Location = New System.Drawing.Point(109, 766)
        Me.PicAsES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAsES.Name = "PicAsES"
        Me.PicAsES.Size = New System.Drawing.Size(32, 32)
        Me.PicAsES.TabIndex = 462
        Me.PicAsES.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAsES, "as")
        Me.PicAsES.Visible = False
        '
        'PicEbayES
        '
        Me.PicEbayES.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicEbayES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEbayES.Image = Global.GoWorld.My.Resources.Resources.EbayGermany32
        Me.PicEbayES.Location = New System.Drawing.Point(149, 766)
        Me.PicEbayES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicEbayES.Name = "PicEbayES"
        Me.PicEbayES.Size = New System.Drawing.Size(32, 32)
        Me.PicEbayES.TabIndex = 461
        Me.PicEbayES.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEbayES, "Ebay (Spain)")
        Me.PicEbayES.Visible = False
        '
        'PicAmazonES
        '
        Me.PicAmazonES.BackColor = System.Drawing.Color.Transparent
        Me.PicAmazonES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmazonES.Image = Global.GoWorld.My.Resources.Resources.AmazonGermany32
        Me.PicAmazonES.Location = New System.Drawing.Point(69, 766)
        Me.PicAmazonES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmazonES.Name = "PicAmazonES"
        Me.PicAmazonES.Size = New System.Drawing.Size(32, 32)
        Me.PicAmazonES.TabIndex = 460
        Me.PicAmazonES.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmazonES, "Amazon (Spain)")
        Me.PicAmazonES.Visible = False
        '
        'PicAbcES
        '
        Me.PicAbcES.BackColor = System.Drawing.Color.Black
        Me.PicAbcES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAbcES.Image = Global.GoWorld.My.Resources.Resources.abc32
        Me.PicAbcES.Location = New System.Drawing.Point(29, 766)
        Me.PicAbcES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAbcES.Name = "PicAbcES"
        Me.PicAbcES.Size = New System.Drawing.Size(32, 32)
        Me.PicAbcES.TabIndex = 459
        Me.PicAbcES.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAbcES, "ABC")
        Me.PicAbcES.Visible = False
        '
        'PicVkR
        '
        Me.PicVkR.BackColor = System.Drawing.Color.Transparent
        Me.PicVkR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicVkR.Image = Global.GoWorld.My.Resources.Resources.Vk32
        Me.PicVkR.Location = New System.Drawing.Point(349, 734)
        Me.PicVkR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicVkR.Name = "PicVkR"
        Me.PicVkR.Size = New System.Drawing.Size(32, 32)
        Me.PicVkR.TabIndex = 457
        Me.PicVkR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicVkR, "VK")
        Me.PicVkR.Visible = False
        '
        'PicYandexR
        '
        Me.PicYandexR.BackColor = System.Drawing.Color.White
        Me.PicYandexR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicYandexR.Image = Global.GoWorld.My.Resources.Resources.Yandex32
        Me.PicYandexR.Location = New System.Drawing.Point(389, 734)
        Me.PicYandexR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicYandexR.Name = "PicYandexR"
        Me.PicYandexR.Size = New System.Drawing.Size(32, 32)
        Me.PicYandexR.TabIndex = 456
        Me.PicYandexR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicYandexR, "Yandex")
        Me.PicYandexR.Visible = False
        '
        'PicSberbankR
        '
        Me.PicSberbankR.BackColor = System.Drawing.Color.Black
        Me.PicSberbankR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSberbankR.Image = Global.GoWorld.My.Resources.Resources.Sberbank32
        Me.PicSberbankR.Location = New System.Drawing.Point(309, 734)
        Me.PicSberbankR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSberbankR.Name = "PicSberbankR"
        Me.PicSberbankR.Size = New System.Drawing.Size(32, 32)
        Me.PicSberbankR.TabIndex = 455
        Me.PicSberbankR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSberbankR, "Sberbank")
        Me.PicSberbankR.Visible = False
        '
        'PicRamblerR
        '
        Me.PicRamblerR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicRamblerR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicRamblerR.Image = Global.GoWorld.My.Resources.Resources.Rambler32
        Me.PicRamblerR.Location = New System.Drawing.Point(269, 734)
        Me.PicRamblerR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicRamblerR.Name = "PicRamblerR"
        Me.PicRamblerR.Size = New System.Drawing.Size(32, 32)
        Me.PicRamblerR.TabIndex = 454
        Me.PicRamblerR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicRamblerR, "Rambler")
        Me.PicRamblerR.Visible = False
        '
        'PicMailR
        '
        Me.PicMailR.BackColor = System.Drawing.Color.Transparent
        Me.PicMailR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMailR.Image = Global.GoWorld.My.Resources.Resources.Mail32
        Me.PicMailR.Location = New System.Drawing.Point(189, 734)
        Me.PicMailR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMailR.Name = "PicMailR"
        Me.PicMailR.Size = New System.Drawing.Size(32, 32)
        Me.PicMailR.TabIndex = 453
        Me.PicMailR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMailR, "Mail")
        Me.PicMailR.Visible = False
        '
        'PicOkR
        '
        Me.PicOkR.BackColor = System.Drawing.Color.Transparent
        Me.PicOkR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOkR.Image = Global.GoWorld.My.Resources.Resources.Ok32
        Me.PicOkR.Location = New System.Drawing.Point(229, 734)
        Me.PicOkR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOkR.Name = "PicOkR"
        Me.PicOkR.Size = New System.Drawing.Size(32, 32)
        Me.PicOkR.TabIndex = 452
        Me.PicOkR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicOkR, "OK")
        Me.PicOkR.Visible = False
        '
        'PicGoogleR
        '
        Me.PicGoogleR.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleR.Image = CType(resources.GetObject("PicGoogleR.Image"), System.Drawing.Image)
        Me.PicGoogleR.Location = New System.Drawing.Point(109, 734)
        Me.PicGoogleR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleR.Name = "PicGoogleR"
        Me.PicGoogleR.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleR.TabIndex = 451
        Me.PicGoogleR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleR, "Google (Russia)")
        Me.PicGoogleR.Visible = False
        '
        'PicLivejournalR
        '
        Me.PicLivejournalR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicLivejournalR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLivejournalR.Image = Global.GoWorld.My.Resources.Resources.Livejournal32
        Me.PicLivejournalR.Location = New System.Drawing.Point(147, 734)
        Me.PicLivejournalR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicLivejournalR.Name = "PicLivejournalR"
        Me.PicLivejournalR.Size = New System.Drawing.Size(32, 32)
        Me.PicLivejournalR.TabIndex = 450
        Me.PicLivejournalR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicLivejournalR, "LIVE JOURNAL")
        Me.PicLivejournalR.Visible = False
        '
        'PicAvitoR
        '
        Me.PicAvitoR.BackColor = System.Drawing.Color.Transparent
        Me.PicAvitoR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAvitoR.Image = Global.GoWorld.My.Resources.Resources.avito32
        Me.PicAvitoR.Location = New System.Drawing.Point(69, 734)
        Me.PicAvitoR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAvitoR.Name = "PicAvitoR"
        Me.PicAvitoR.Size = New System.Drawing.Size(32, 32)
        Me.PicAvitoR.TabIndex = 449
        Me.PicAvitoR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAvitoR, "Avito")
        Me.PicAvitoR.Visible = False
        '
        'PicAliexpressR
        '
        Me.PicAliexpressR.BackColor = System.Drawing.Color.Transparent
        Me.PicAliexpressR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAliexpressR.Image = Global.GoWorld.My.Resources.Resources.Aliexpress32
        Me.PicAliexpressR.Location = New System.Drawing.Point(29, 734)
        Me.PicAliexpressR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAliexpressR.Name = "PicAliexpressR"
        Me.PicAliexpressR.Size = New System.Drawing.Size(32, 32)
        Me.PicAliexpressR.TabIndex = 448
        Me.PicAliexpressR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAliexpressR, "Ali Express")
        Me.PicAliexpressR.Visible = False
        '
        'PicUnicreditIT
        '
        Me.PicUnicreditIT.BackColor = System.Drawing.Color.White
        Me.PicUnicreditIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicUnicreditIT.Image = Global.GoWorld.My.Resources.Resources.Unicredit32
        Me.PicUnicreditIT.Location = New System.Drawing.Point(389, 702)
        Me.PicUnicreditIT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicUnicreditIT.Name = "PicUnicreditIT"
        Me.PicUnicreditIT.Size = New System.Drawing.Size(32, 32)
        Me.PicUnicreditIT.TabIndex = 434
        Me.PicUnicreditIT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicUnicreditIT, "Unicredit")
        Me.PicUnicreditIT.Visible = False
        '
        'PicSubitoIT
        '
        Me.PicSubitoIT.BackColor = System.Drawing.Color.Black
        Me.PicSubitoIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSubitoIT.Image = Global.GoWorld.My.Resources.Resources.Subito32
        Me.PicSubitoIT.Location = New System.Drawing.Point(349, 702)
        Me.PicSubitoIT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSubitoIT.Name = "PicSubitoIT"
        Me.PicSubitoIT.Size = New System.Drawing.Size(32, 32)
        Me.PicSubitoIT.TabIndex = 433
        Me.PicSubitoIT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSubitoIT, "Subito")
        Me.PicSubitoIT.Visible = False
        '
        'PicRepubblicaIT
        '
        Me.PicRepubblicaIT.BackColor = System.Drawing.Color.Transparent
        Me.PicRepubblicaIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicRepubblicaIT.Image = Global.GoWorld.My.Resources.Resources.Republica32
        Me.PicRepubblicaIT.Location = New System.Drawing.Point(309, 702)
        Me.PicRepubblicaIT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicRepubblicaIT.Name = "PicRepubblicaIT"
        Me.PicRepubblicaIT.Size = New System.Drawing.Size(32, 32)
        Me.PicRepubblicaIT.TabIndex = 432
        Me.PicRepubblicaIT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicRepubblicaIT, "Repubblica")
        Me.PicRepubblicaIT.Visible = False
        '
        'PicPosteIT
        '
        Me.PicPosteIT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PicPosteIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPosteIT.Image = Global.GoWorld.My.Resources.Resources.Poste32
        Me.PicPosteIT.Location = New System.Drawing.Point(269, 702)
        Me.PicPosteIT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicPosteIT.Name = "PicPosteIT"
        Me.PicPosteIT.Size = New System.Drawing.Size(32, 32)
        Me.PicPosteIT.TabIndex = 431
        Me.PicPosteIT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPosteIT, "Poste")
        Me.PicPosteIT.Visible = False
        '
        'PicGoogleIT
        '
        Me.PicGoogleIT.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleIT.Image = CType(resources.GetObject("PicGoogleIT.Image"), System.Drawing.Image)
        Me.PicGoogleIT.Location = New System.Drawing.Point(189, 702)
        Me.PicGoogleIT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleIT.Name = "PicGoogleIT"
        Me.PicGoogleIT.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleIT.TabIndex = 430
        Me.PicGoogleIT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleIT, "Google (Italy)")
        Me.PicGoogleIT.Visible = False
        '
        'PicLiberoIT
        '
        Me.PicLiberoIT.BackColor = System.Drawing.Color.Transparent
        Me.PicLiberoIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLiberoIT.Image = Global.GoWorld.My.Resources.Resources.libero
        Me.PicLiberoIT.Location = New System.Drawing.Point(229, 702)
        Me.PicLiberoIT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicLiberoIT.Name = "PicLiberoIT"
        Me.PicLiberoIT.Size = New System.Drawing.Size(32, 32)
        Me.PicLiberoIT.TabIndex = 429
        Me.PicLiberoIT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicLiberoIT, "Libero")
        Me.PicLiberoIT.Visible = False
        '
        'PicEbayIT
        '
        Me.PicEbayIT.BackColor = System.Drawing.Color.Transparent
        Me.PicEbayIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEbayIT.Image = Global.GoWorld.My.Resources.Resources.EbayGermany32
        Me.PicEbayIT.Location = New System.Drawing.Point(109, 702)
        Me.PicEbayIT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicEbayIT.Name = "PicEbayIT"
        Me.PicEbayIT.Size = New System.Drawing.Size(32, 32)
        Me.PicEbayIT.TabIndex = 428
        Me.PicEbayIT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEbayIT, "Ebay (Italy)")
        Me.PicEbayIT.Visible = False
        '
        'PicGazzettaIT
        '
        Me.PicGazzettaIT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicGazzettaIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGazzettaIT.Image = Global.GoWorld.My.Resources.Resources.Gazzetta32
        Me.PicGazzettaIT.Location = New System.Drawing.Point(149, 702)
        Me.PicGazzettaIT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGazzettaIT.Name = "PicGazzettaIT"
        Me.PicGazzettaIT.Size = New System.Drawing.Size(32, 32)
        Me.PicGazzettaIT.TabIndex = 427
        Me.PicGazzettaIT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGazzettaIT, "Gazzetta")
        Me.PicGazzettaIT.Visible = False
        '
        'PicCorriereIT
        '
        Me.PicCorriereIT.BackColor = System.Drawing.Color.Transparent
        Me.PicCorriereIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCorriereIT.Image = Global.GoWorld.My.Resources.Resources.Corriere32
        Me.PicCorriereIT.Location = New System.Drawing.Point(69, 702)
        Me.PicCorriereIT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicCorriereIT.Name = "PicCorriereIT"
        Me.PicCorriereIT.Size = New System.Drawing.Size(32, 32)
        Me.PicCorriereIT.TabIndex = 426
        Me.PicCorriereIT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCorriereIT, "Corriere")
        Me.PicCorriereIT.Visible = False
        '
        'PicAmazonIT
        '
        Me.PicAmazonIT.BackColor = System.Drawing.Color.Transparent
        Me.PicAmazonIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmazonIT.Image = Global.GoWorld.My.Resources.Resources.AmazonGermany32
        Me.PicAmazonIT.Location = New System.Drawing.Point(29, 702)
        Me.PicAmazonIT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmazonIT.Name = "PicAmazonIT"
        Me.PicAmazonIT.Size = New System.Drawing.Size(32, 32)
        Me.PicAmazonIT.TabIndex = 425
        Me.PicAmazonIT.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmazonIT, "Amazon (Italy)")
        Me.PicAmazonIT.Visible = False
        '
        'PicCreditAgricoleFR
        '
        Me.PicCreditAgricoleFR.BackColor = System.Drawing.Color.LightGray
        Me.PicCreditAgricoleFR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCreditAgricoleFR.Image = Global.GoWorld.My.Resources.Resources.creditagricole32
        Me.PicCreditAgricoleFR.Location = New System.Drawing.Point(389, 670)
        Me.PicCreditAgricoleFR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicCreditAgricoleFR.Name = "PicCreditAgricoleFR"
        Me.PicCreditAgricoleFR.Size = New System.Drawing.Size(32, 32)
        Me.PicCreditAgricoleFR.TabIndex = 424
    End Sub
End Class
