Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        'GetYTDVideoDownloader
        '
        Me.GetYTDVideoDownloader.Image = My.Resources.Resources.ytd32
        Me.GetYTDVideoDownloader.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GetYTDVideoDownloader.Name = "GetYTDVideoDownloader"
        Me.GetYTDVideoDownloader.Size = New System.Drawing.Size(547, 38)
        Me.GetYTDVideoDownloader.Text = "Get ... YTD Video Downloader"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'PicZillow
        '
        Me.PicZillow.BackColor = System.Drawing.Color.Blue
        Me.PicZillow.Cursor = System.Windows.Forms.Cursors.Default
        Me.PicZillow.Image = My.Resources.Resources.zillow32
        Me.PicZillow.Location = New System.Drawing.Point(469, 510)
        Me.PicZillow.Margin = New System.Windows.Forms.Padding(0)
        Me.PicZillow.Name = "PicZillow"
        Me.PicZillow.Size = New System.Drawing.Size(32, 32)
        Me.PicZillow.TabIndex = 624
        Me.PicZillow.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicZillow, "Zillow")
        Me.PicZillow.Visible = False
        '
        'PicspriCamKids
        '
        Me.PicspriCamKids.BackColor = System.Drawing.Color.Black
        Me.PicspriCamKids.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicspriCamKids.Image = My.Resources.Resources.spriKids
        Me.PicspriCamKids.Location = New System.Drawing.Point(469, 321)
        Me.PicspriCamKids.Margin = New System.Windows.Forms.Padding(0)
        Me.PicspriCamKids.Name = "PicspriCamKids"
        Me.PicspriCamKids.Size = New System.Drawing.Size(32, 32)
        Me.PicspriCamKids.TabIndex = 617
        Me.PicspriCamKids.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicspriCamKids, "Spri Cam Kids")
        Me.PicspriCamKids.Visible = False
        '
        'Picbas
        '
        Me.Picbas.BackColor = System.Drawing.Color.Black
        Me.Picbas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picbas.Image = My.Resources.Resources.southpole
        Me.Picbas.Location = New System.Drawing.Point(149, 321)
        Me.Picbas.Margin = New System.Windows.Forms.Padding(0)
        Me.Picbas.Name = "Picbas"
        Me.Picbas.Size = New System.Drawing.Size(32, 32)
        Me.Picbas.TabIndex = 616
        Me.Picbas.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picbas, "British Antarctic Survey")
        Me.Picbas.Visible = False
        '
        'Picantarcticanimation
        '
        Me.Picantarcticanimation.BackColor = System.Drawing.Color.Transparent
        Me.Picantarcticanimation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picantarcticanimation.Image = My.Resources.Resources.AntarcticaAnimation
        Me.Picantarcticanimation.Location = New System.Drawing.Point(69, 321)
        Me.Picantarcticanimation.Margin = New System.Windows.Forms.Padding(0)
        Me.Picantarcticanimation.Name = "Picantarcticanimation"
        Me.Picantarcticanimation.Size = New System.Drawing.Size(32, 32)
        Me.Picantarcticanimation.TabIndex = 615
        Me.Picantarcticanimation.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picantarcticanimation, "Antarctica Animation")
        Me.Picantarcticanimation.Visible = False
        '
        'Piccoolantarctica
        '
        Me.Piccoolantarctica.BackColor = System.Drawing.Color.Transparent
        Me.Piccoolantarctica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Piccoolantarctica.Image = My.Resources.Resources.coolantarctica
        Me.Piccoolantarctica.Location = New System.Drawing.Point(269, 321)
        Me.Piccoolantarctica.Margin = New System.Windows.Forms.Padding(0)
        Me.Piccoolantarctica.Name = "Piccoolantarctica"
        Me.Piccoolantarctica.Size = New System.Drawing.Size(32, 32)
        Me.Piccoolantarctica.TabIndex = 614
        Me.Piccoolantarctica.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Piccoolantarctica, "Cool Antarctica")
        Me.Piccoolantarctica.Visible = False
        '
        'Picsouthpole
        '
        Me.Picsouthpole.BackColor = System.Drawing.Color.Black
        Me.Picsouthpole.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picsouthpole.Image = My.Resources.Resources.southpole
        Me.Picsouthpole.Location = New System.Drawing.Point(429, 321)
        Me.Picsouthpole.Margin = New System.Windows.Forms.Padding(0)
        Me.Picsouthpole.Name = "Picsouthpole"
        Me.Picsouthpole.Size = New System.Drawing.Size(32, 32)
        Me.Picsouthpole.TabIndex = 613
        Me.Picsouthpole.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picsouthpole, "South Pole")
        Me.Picsouthpole.Visible = False
        '
        'Picphotolibrary
        '
        Me.Picphotolibrary.BackColor = System.Drawing.Color.Transparent
        Me.Picphotolibrary.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picphotolibrary.Image = My.Resources.Resources.picCamera
        Me.Picphotolibrary.Location = New System.Drawing.Point(389, 321)
        Me.Picphotolibrary.Margin = New System.Windows.Forms.Padding(0)
        Me.Picphotolibrary.Name = "Picphotolibrary"
        Me.Picphotolibrary.Size = New System.Drawing.Size(32, 32)
        Me.Picphotolibrary.TabIndex = 611
        Me.Picphotolibrary.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picphotolibrary, "Photo Library")
        Me.Picphotolibrary.Visible = False
        '
        'Picarmadaproject
        '
        Me.Picarmadaproject.BackColor = System.Drawing.Color.Transparent
        Me.Picarmadaproject.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picarmadaproject.Image = My.Resources.Resources.ArmadaProject
        Me.Picarmadaproject.Location = New System.Drawing.Point(109, 321)
        Me.Picarmadaproject.Margin = New System.Windows.Forms.Padding(0)
        Me.Picarmadaproject.Name = "Picarmadaproject"
        Me.Picarmadaproject.Size = New System.Drawing.Size(32, 32)
        Me.Picarmadaproject.TabIndex = 610
        Me.Picarmadaproject.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picarmadaproject, "Armada Project")
        Me.Picarmadaproject.Visible = False
        '
        'Picclassroomantarctica
        '
        Me.Picclassroomantarctica.BackColor = System.Drawing.Color.Transparent
        Me.Picclassroomantarctica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picclassroomantarctica.Image = My.Resources.Resources.classroomantarctica
        Me.Picclassroomantarctica.Location = New System.Drawing.Point(229, 321)
        Me.Picclassroomantarctica.Margin = New System.Windows.Forms.Padding(0)
        Me.Picclassroomantarctica.Name = "Picclassroomantarctica"
        Me.Picclassroomantarctica.Size = New System.Drawing.Size(32, 32)
        Me.Picclassroomantarctica.TabIndex = 609
        Me.Picclassroomantarctica.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picclassroomantarctica, "Classroom Antarctica")
        Me.Picclassroomantarctica.Visible = False
        '
        'Picmartingrund
        '
        Me.Picmartingrund.BackColor = System.Drawing.Color.Black
        Me.Picmartingrund.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picmartingrund.Image = My.Resources.Resources.martingrund
        Me.Picmartingrund.Location = New System.Drawing.Point(349, 321)
        Me.Picmartingrund.Margin = New System.Windows.Forms.Padding(0)
        Me.Picmartingrund.Name = "Picmartingrund"
        Me.Picmartingrund.Size = New System.Drawing.Size(32, 32)
        Me.Picmartingrund.TabIndex = 608
        Me.Picmartingrund.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picmartingrund, "Martingrund")
        Me.Picmartingrund.Visible = False
        '
        'Picbpcrc
        '
        Me.Picbpcrc.BackColor = System.Drawing.Color.Black
        Me.Picbpcrc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picbpcrc.Image = My.Resources.Resources.bpcrcosu
        Me.Picbpcrc.Location = New System.Drawing.Point(189, 321)
        Me.Picbpcrc.Margin = New System.Windows.Forms.Padding(0)
        Me.Picbpcrc.Name = "Picbpcrc"
        Me.Picbpcrc.Size = New System.Drawing.Size(32, 32)
        Me.Picbpcrc.TabIndex = 607
        Me.Picbpcrc.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picbpcrc, "Byrd Polar and Climate Research Center")
        Me.Picbpcrc.Visible = False
        '
        'Picantarcticawebcams
        '
        Me.Picantarcticawebcams.BackColor = System.Drawing.Color.DarkGray
        Me.Picantarcticawebcams.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picantarcticawebcams.Image = My.Resources.Resources.AntarcticaGovWebcams
        Me.Picantarcticawebcams.Location = New System.Drawing.Point(29, 321)
        Me.Picantarcticawebcams.Margin = New System.Windows.Forms.Padding(0)
        Me.Picantarcticawebcams.Name = "Picantarcticawebcams"
        Me.Picantarcticawebcams.Size = New System.Drawing.Size(32, 32)
        Me.Picantarcticawebcams.TabIndex = 606
        Me.Picantarcticawebcams.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picantarcticawebcams, "Antarctica Webcams")
        Me.Picantarcticawebcams.Visible = False
        '
        'Picdiscoveringantarctica
        '
        Me.Picdiscoveringantarctica.BackColor = System.Drawing.Color.Transparent
        Me.Picdiscoveringantarctica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picdiscoveringantarctica.Image = My.Resources.Resources.AntarcticaAnimation
        Me.Picdiscoveringantarctica.Location = New System.Drawing.Point(309, 321)
        Me.Picdiscoveringantarctica.Margin = New System.Windows.Forms.Padding(0)
        Me.Picdiscoveringantarctica.Name = "Picdiscoveringantarctica"
        Me.Picdiscoveringantarctica.Size = New System.Drawing.Size(32, 32)
        Me.Picdiscoveringantarctica.TabIndex = 612
        Me.Picdiscoveringantarctica.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picdiscoveringantarctica, "Discovering Antarctica")
        Me.Picdiscoveringantarctica.Visible = False
        '
        'PicVanguardngrNG
        '
        Me.PicVanguardngrNG.BackColor = System.Drawing.Color.Black
        Me.PicVanguardngrNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicVanguardngrNG.Image = My.Resources.Resources.Vanguardngr
        Me.PicVanguardngrNG.Location = New System.Drawing.Point(469, 353)
        Me.PicVanguardngrNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicVanguardngrNG.Name = "PicVanguardngrNG"
        Me.PicVanguardngrNG.Size = New System.Drawing.Size(32, 32)
        Me.PicVanguardngrNG.TabIndex = 605
        Me.PicVanguardngrNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicVanguardngrNG, "Vanguard")
        Me.PicVanguardngrNG.Visible = False
        '
        'PicGoogleNG
        '
        Me.PicGoogleNG.BackColor = System.Drawing.Color.Black
        Me.PicGoogleNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleNG.Image = My.Resources.Resources.google
        Me.PicGoogleNG.Location = New System.Drawing.Point(149, 353)
        Me.PicGoogleNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleNG.Name = "PicGoogleNG"
        Me.PicGoogleNG.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleNG.TabIndex = 604
        Me.PicGoogleNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleNG, "Google (Nigeria)")
        Me.PicGoogleNG.Visible = False
        '
        'PicBloggerNG
        '
        Me.PicBloggerNG.BackColor = System.Drawing.Color.Transparent
        Me.PicBloggerNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBloggerNG.Image = My.Resources.Resources.Blogger
        Me.PicBloggerNG.Location = New System.Drawing.Point(69, 353)
        Me.PicBloggerNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBloggerNG.Name = "PicBloggerNG"
        Me.PicBloggerNG.Size = New System.Drawing.Size(32, 32)
        Me.PicBloggerNG.TabIndex = 603
        Me.PicBloggerNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBloggerNG, "Blogger")
        Me.PicBloggerNG.Visible = False
        '
        'PicKongaNG
        '
        Me.PicKongaNG.BackColor = System.Drawing.Color.Transparent
        Me.PicKongaNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicKongaNG.Image = My.Resources.Resources.Konga
        Me.PicKongaNG.Location = New System.Drawing.Point(269, 353)
        Me.PicKongaNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicKongaNG.Name = "PicKongaNG"
        Me.PicKongaNG.Size = New System.Drawing.Size(32, 32)
        Me.PicKongaNG.TabIndex = 602
        Me.PicKongaNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicKongaNG, "Konga")
        Me.PicKongaNG.Visible = False
        '
        'PicPunchngNG
        '
        Me.PicPunchngNG.BackColor = System.Drawing.Color.Black
        Me.PicPunchngNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPunchngNG.Image = My.Resources.Resources.Punchng
        Me.PicPunchngNG.Location = New System.Drawing.Point(429, 353)
        Me.PicPunchngNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicPunchngNG.Name = "PicPunchngNG"
        Me.PicPunchngNG.Size = New System.Drawing.Size(32, 32)
        Me.PicPunchngNG.TabIndex = 601
        Me.PicPunchngNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPunchngNG, "Punch")
        Me.PicPunchngNG.Visible = False
        '
        'PicNairaland
        '
        Me.PicNairaland.BackColor = System.Drawing.Color.Black
        Me.PicNairaland.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicNairaland.Image = My.Resources.Resources.nairaland
        Me.PicNairaland.Location = New System.Drawing.Point(389, 353)
        Me.PicNairaland.Margin = New System.Windows.Forms.Padding(0)
        Me.PicNairaland.Name = "PicNairaland"
        Me.PicNairaland.Size = New System.Drawing.Size(32, 32)
        Me.PicNairaland.TabIndex = 599
        Me.PicNairaland.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicNairaland, "Nairaland")
        Me.PicNairaland.Visible = False
        '
        'PicGoalNG
        '
        Me.PicGoalNG.BackColor = System.Drawing.Color.Transparent
        Me.PicGoalNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoalNG.Image = My.Resources.Resources.goal
        Me.PicGoalNG.Location = New System.Drawing.Point(109, 353)
        Me.PicGoalNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoalNG.Name = "PicGoalNG"
        Me.PicGoalNG.Size = New System.Drawing.Size(32, 32)
        Me.PicGoalNG.TabIndex = 598
        Me.PicGoalNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoalNG, "Goal")
        Me.PicGoalNG.Visible = False
        '
        'PicJumiaNG
        '
        Me.PicJumiaNG.BackColor = System.Drawing.Color.Transparent
        Me.PicJumiaNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicJumiaNG.Image = My.Resources.Resources.Jumia
        Me.PicJumiaNG.Location = New System.Drawing.Point(229, 353)
        Me.PicJumiaNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicJumiaNG.Name = "PicJumiaNG"
        Me.PicJumiaNG.Size = New System.Drawing.Size(32, 32)
        Me.PicJumiaNG.TabIndex = 597
        Me.PicJumiaNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicJumiaNG, "Jumia")
        Me.PicJumiaNG.Visible = False
        '
        'PicNaijNG
        '
        Me.PicNaijNG.BackColor = System.Drawing.Color.Black
        Me.PicNaijNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicNaijNG.Image = My.Resources.Resources.Naij
        Me.PicNaijNG.Location = New System.Drawing.Point(349, 353)
        Me.PicNaijNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicNaijNG.Name = "PicNaijNG"
        Me.PicNaijNG.Size = New System.Drawing.Size(32, 32)
        Me.PicNaijNG.TabIndex = 596
        Me.PicNaijNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicNaijNG, "Naij")
        Me.PicNaijNG.Visible = False
        '
        'PicGtbankNG
        '
        Me.PicGtbankNG.BackColor = System.Drawing.Color.Black
        Me.PicGtbankNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGtbankNG.Image = My.Resources.Resources.gtbank
        Me.PicGtbankNG.Location = New System.Drawing.Point(189, 353)
        Me.PicGtbankNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGtbankNG.Name = "PicGtbankNG"
        Me.PicGtbankNG.Size = New System.Drawing.Size(32, 32)
        Me.PicGtbankNG.TabIndex = 595
        Me.PicGtbankNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGtbankNG, "GT Bank")
        Me.PicGtbankNG.Visible = False
        '
        'PicBlogspotNG
        '
        Me.PicBlogspotNG.BackColor = System.Drawing.Color.Transparent
        Me.PicBlogspotNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBlogspotNG.Image = My.Resources.Resources.Blogger
        Me.PicBlogspotNG.Location = New System.Drawing.Point(29, 353)
        Me.PicBlogspotNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBlogspotNG.Name = "PicBlogspotNG"
        Me.PicBlogspotNG.Size = New System.Drawing.Size(32, 32)
        Me.PicBlogspotNG.TabIndex = 594
        Me.PicBlogspotNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBlogspotNG, "Blogspot")
        Me.PicBlogspotNG.Visible = False
        '
        'PicLindaikejisblogNG
        '
        Me.PicLindaikejisblogNG.BackColor = System.Drawing.Color.Transparent
        Me.PicLindaikejisblogNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLindaikejisblogNG.Image = My.Resources.Resources.Blogger
        Me.PicLindaikejisblogNG.Location = New System.Drawing.Point(309, 353)
        Me.PicLindaikejisblogNG.Margin = New System.Windows.Forms.Padding(0)
        Me.PicLindaikejisblogNG.Name = "PicLindaikejisblogNG"
        Me.PicLindaikejisblogNG.Size = New System.Drawing.Size(32, 32)
        Me.PicLindaikejisblogNG.TabIndex = 600
        Me.PicLindaikejisblogNG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicLindaikejisblogNG, "Linda Ikejis blog")
        Me.PicLindaikejisblogNG.Visible = False
        '
        'PicGoogleHK
        '
        Me.PicGoogleHK.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleHK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleHK.Image = CType(resources.GetObject("PicGoogleHK.Image"), System.Drawing.Image)
        Me.PicGoogleHK.Location = New System.Drawing.Point(109, 542)
        Me.PicGoogleHK.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleHK.Name = "PicGoogleHK"
        Me.PicGoogleHK.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleHK.TabIndex = 575
        Me.PicGoogleHK.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleHK, "Google (China)")
        Me.PicGoogleHK.Visible = False
        '
        'PicTelegraaf
        '
        Me.PicTelegraaf.BackColor = System.Drawing.Color.Black
        Me.PicTelegraaf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTelegraaf.Image = My.Resources.Resources.TelegraafNL
        Me.PicTelegraaf.Location = New System.Drawing.Point(469, 385)
        Me.PicTelegraaf.Margin = New System.Windows.Forms.Padding(0)
        Me.PicTelegraaf.Name = "PicTelegraaf"
        Me.PicTelegraaf.Size = New System.Drawing.Size(32, 32)
        Me.PicTelegraaf.TabIndex = 571
        Me.PicTelegraaf.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicTelegraaf, "Telegraaf")
        Me.PicTelegraaf.Visible = False
        '
        'PicGoogleNL
        '
        Me.PicGoogleNL.BackColor = System.Drawing.Color.Black
        Me.PicGoogleNL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleNL.Image = CType(resources.GetObject("PicGoogleNL.Image"), System.Drawing.Image)
        Me.PicGoogleNL.Location = New System.Drawing.Point(189, 385)
        Me.PicGoogleNL.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleNL.Name = "PicGoogleNL"
        Me.PicGoogleNL.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleNL.TabIndex = 570
        Me.PicGoogleNL.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleNL, "Google (Netherlands)")
        Me.PicGoogleNL.Visible = False
        '
        'PicAd
        '
        Me.PicAd.BackColor = System.Drawing.Color.Black
        Me.PicAd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAd.Image = My.Resources.Resources.AdNL
        Me.PicAd.Location = New System.Drawing.Point(69, 385)
        Me.PicAd.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAd.Name = "PicAd"
        Me.PicAd.Size = New System.Drawing.Size(32, 32)
        Me.PicAd.TabIndex = 569
        Me.PicAd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAd, "Ad")
        Me.PicAd.Visible = False
        '
        'PicMarktplaats
        '
        Me.PicMarktplaats.BackColor = System.Drawing.Color.Transparent
        Me.PicMarktplaats.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMarktplaats.Image = My.Resources.Resources.marktplaatsNL
        Me.PicMarktplaats.Location = New System.Drawing.Point(269, 385)
        Me.PicMarktplaats.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMarktplaats.Name = "PicMarktplaats"
        Me.PicMarktplaats.Size = New System.Drawing.Size(32, 32)
        Me.PicMarktplaats.TabIndex = 568
        Me.PicMarktplaats.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMarktplaats, "Marktplaats")
        Me.PicMarktplaats.Visible = False
        '
        'PicRabobank
        '
        Me.PicRabobank.BackColor = System.Drawing.Color.Black
        Me.PicRabobank.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicRabobank.Image = My.Resources.Resources.RabobankNL
        Me.PicRabobank.Location = New System.Drawing.Point(429, 385)
        Me.PicRabobank.Margin = New System.Windows.Forms.Padding(0)
        Me.PicRabobank.Name = "PicRabobank"
        Me.PicRabobank.Size = New System.Drawing.Size(32, 32)
        Me.PicRabobank.TabIndex = 567
        Me.PicRabobank.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicRabobank, "Rabobank")
        Me.PicRabobank.Visible = False
        '
        'PicNu
        '
        Me.PicNu.BackColor = System.Drawing.Color.Black
        Me.PicNu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicNu.Image = My.Resources.Resources.NuNL
        Me.PicNu.Location = New System.Drawing.Point(349, 385)
        Me.PicNu.Margin = New System.Windows.Forms.Padding(0)
        Me.PicNu.Name = "PicNu"
        Me.PicNu.Size = New System.Drawing.Size(32, 32)
        Me.PicNu.TabIndex = 565
        Me.PicNu.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicNu, "nu")
        Me.PicNu.Visible = False
        '
        'PicBol
        '
        Me.PicBol.BackColor = System.Drawing.Color.Transparent
        Me.PicBol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBol.Image = My.Resources.Resources.bolNL
        Me.PicBol.Location = New System.Drawing.Point(109, 385)
        Me.PicBol.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBol.Name = "PicBol"
        Me.PicBol.Size = New System.Drawing.Size(32, 32)
        Me.PicBol.TabIndex = 564
        Me.PicBol.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBol, "Bol")
        Me.PicBol.Visible = False
        '
        'PicIng
        '
        Me.PicIng.BackColor = System.Drawing.Color.Transparent
        Me.PicIng.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicIng.Image = My.Resources.Resources.IngNL
        Me.PicIng.Location = New System.Drawing.Point(229, 385)
        Me.PicIng.Margin = New System.Windows.Forms.Padding(0)
        Me.PicIng.Name = "PicIng"
        Me.PicIng.Size = New System.Drawing.Size(32, 32)
        Me.PicIng.TabIndex = 563
        Me.PicIng.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicIng, "ING")
        Me.PicIng.Visible = False
        '
        'PicOffice
        '
        Me.PicOffice.BackColor = System.Drawing.Color.Black
        Me.PicOffice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOffice.Image = My.Resources.Resources.OfficeNL
        Me.PicOffice.Location = New System.Drawing.Point(389, 385)
        Me.PicOffice.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOffice.Name = "PicOffice"
        Me.PicOffice.Size = New System.Drawing.Size(32, 32)
        Me.PicOffice.TabIndex = 562
        Me.PicOffice.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicOffice, "Office")
        Me.PicOffice.Visible = False
        '
        'PicDiply
        '
        Me.PicDiply.BackColor = System.Drawing.Color.Black
        Me.PicDiply.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDiply.Image = My.Resources.Resources.diply
        Me.PicDiply.Location = New System.Drawing.Point(149, 385)
        Me.PicDiply.Margin = New System.Windows.Forms.Padding(0)
        Me.PicDiply.Name = "PicDiply"
        Me.PicDiply.Size = New System.Drawing.Size(32, 32)
        Me.PicDiply.TabIndex = 561
        Me.PicDiply.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDiply, "Diply")
        Me.PicDiply.Visible = False
        '
        'PicAbnamro
        '
        Me.PicAbnamro.BackColor = System.Drawing.Color.Transparent
        Me.PicAbnamro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAbnamro.Image = My.Resources.Resources.AbnamroNL
        Me.PicAbnamro.Location = New System.Drawing.Point(29, 385)
        Me.PicAbnamro.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAbnamro.Name = "PicAbnamro"
        Me.PicAbnamro.Size = New System.Drawing.Size(32, 32)
        Me.PicAbnamro.TabIndex = 560
        Me.PicAbnamro.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAbnamro, "Abnamro")
        Me.PicAbnamro.Visible = False
        '
        'PicNos
        '
        Me.PicNos.BackColor = System.Drawing.Color.Transparent
        Me.PicNos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicNos.Image = My.Resources.Resources.NosNL
        Me.PicNos.Location = New System.Drawing.Point(309, 385)
        Me.PicNos.Margin = New System.Windows.Forms.Padding(0)
        Me.PicNos.Name = "PicNos"
        Me.PicNos.Size = New System.Drawing.Size(32, 32)
        Me.PicNos.TabIndex = 566
        Me.PicNos.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicNos, "NOS")
        Me.PicNos.Visible = False
        '
        'PicBBCuk
        '
        Me.PicBBCuk.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PicBBCuk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBBCuk.Image = My.Resources.Resources.bbc
        Me.PicBBCuk.Location = New System.Drawing.Point(69, 414)
        Me.PicBBCuk.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBBCuk.Name = "PicBBCuk"
        Me.PicBBCuk.Size = New System.Drawing.Size(32, 32)
        Me.PicBBCuk.TabIndex = 558
        Me.PicBBCuk.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBBCuk, "BBC")
        Me.PicBBCuk.Visible = False
        '
        'PicBt
        '
        Me.PicBt.BackColor = System.Drawing.Color.Black
        Me.PicBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBt.Image = My.Resources.Resources.bt
        Me.PicBt.Location = New System.Drawing.Point(109, 414)
        Me.PicBt.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBt.Name = "PicBt"
        Me.PicBt.Size = New System.Drawing.Size(32, 32)
        Me.PicBt.TabIndex = 557
        Me.PicBt.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBt, "BT")
        Me.PicBt.Visible = False
        '
        'PicDailyMail
        '
        Me.PicDailyMail.BackColor = System.Drawing.Color.Black
        Me.PicDailyMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDailyMail.Image = My.Resources.Resources.dailyMail
        Me.PicDailyMail.Location = New System.Drawing.Point(149, 414)
        Me.PicDailyMail.Margin = New System.Windows.Forms.Padding(0)
        Me.PicDailyMail.Name = "PicDailyMail"
        Me.PicDailyMail.Size = New System.Drawing.Size(32, 32)
        Me.PicDailyMail.TabIndex = 556
        Me.PicDailyMail.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDailyMail, "Daily Mail")
        Me.PicDailyMail.Visible = False
        '
        'PicRightMove
        '
        Me.PicRightMove.BackColor = System.Drawing.Color.Black
        Me.PicRightMove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicRightMove.Image = My.Resources.Resources.Rightmove
        Me.PicRightMove.Location = New System.Drawing.Point(309, 415)
        Me.PicRightMove.Margin = New System.Windows.Forms.Padding(0)
        Me.PicRightMove.Name = "PicRightMove"
        Me.PicRightMove.Size = New System.Drawing.Size(32, 32)
        Me.PicRightMove.TabIndex = 555
        Me.PicRightMove.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicRightMove, "Right Move")
        Me.PicRightMove.Visible = False
        '
        'PicGuardian
        '
        Me.PicGuardian.BackColor = System.Drawing.Color.Black
        Me.PicGuardian.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGuardian.Image = My.Resources.Resources.guardian
        Me.PicGuardian.Location = New System.Drawing.Point(349, 414)
        Me.PicGuardian.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGuardian.Name = "PicGuardian"
        Me.PicGuardian.Size = New System.Drawing.Size(32, 32)
        Me.PicGuardian.TabIndex = 554
        Me.PicGuardian.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGuardian, "Guardian")
        Me.PicGuardian.Visible = False
        '
        'PicSportBible
        '
        Me.PicSportBible.BackColor = System.Drawing.Color.Black
        Me.PicSportBible.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSportBible.Image = My.Resources.Resources.sportbible
        Me.PicSportBible.Location = New System.Drawing.Point(429, 415)
        Me.PicSportBible.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSportBible.Name = "PicSportBible"
        Me.PicSportBible.Size = New System.Drawing.Size(32, 32)
        Me.PicSportBible.TabIndex = 553
        Me.PicSportBible.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSportBible, "Sport Bible")
        Me.PicSportBible.Visible = False
        '
        'PicGovUK
        '
        Me.PicGovUK.BackColor = System.Drawing.Color.Black
        Me.PicGovUK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGovUK.Image = My.Resources.Resources.gov
        Me.PicGovUK.Location = New System.Drawing.Point(469, 414)
        Me.PicGovUK.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGovUK.Name = "PicGovUK"
        Me.PicGovUK.Size = New System.Drawing.Size(32, 32)
        Me.PicGovUK.TabIndex = 552
        Me.PicGovUK.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGovUK, "Gov")
        Me.PicGovUK.Visible = False
        '
        'PicGoogleUK
        '
        Me.PicGoogleUK.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleUK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleUK.Image = CType(resources.GetObject("PicGoogleUK.Image"), System.Drawing.Image)
        Me.PicGoogleUK.Location = New System.Drawing.Point(269, 414)
        Me.PicGoogleUK.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleUK.Name = "PicGoogleUK"
        Me.PicGoogleUK.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleUK.TabIndex = 551
        Me.PicGoogleUK.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleUK, "Google (Great Britain)")
        Me.PicGoogleUK.Visible = False
        '
        'PicEbayUK
        '
        Me.PicEbayUK.BackColor = System.Drawing.Color.Transparent
        Me.PicEbayUK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEbayUK.Image = My.Resources.Resources.EbayGermany32
        Me.PicEbayUK.Location = New System.Drawing.Point(229, 414)
        Me.PicEbayUK.Margin = New System.Windows.Forms.Padding(0)
        Me.PicEbayUK.Name = "PicEbayUK"
        Me.PicEbayUK.Size = New System.Drawing.Size(32, 32)
        Me.PicEbayUK.TabIndex = 550
        Me.PicEbayUK.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEbayUK, "Ebay (Great Britain)")
        Me.PicEbayUK.Visible = False
        '
        'PicAmazonUK
        '
        Me.PicAmazonUK.BackColor = System.Drawing.Color.Transparent
        Me.PicAmazonUK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmazonUK.Image = My.Resources.Resources.AmazonGermany32
        Me.PicAmazonUK.Location = New System.Drawing.Point(29, 414)
        Me.PicAmazonUK.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmazonUK.Name = "PicAmazonUK"
        Me.PicAmazonUK.Size = New System.Drawing.Size(32, 32)
        Me.PicAmazonUK.TabIndex = 549
        Me.PicAmazonUK.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmazonUK, "Amazon (Great Britain)")
        Me.PicAmazonUK.Visible = False
        '
        'PicDiplyUK
        '
        Me.PicDiplyUK.BackColor = System.Drawing.Color.Black
        Me.PicDiplyUK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDiplyUK.Image = My.Resources.Resources.diply
        Me.PicDiplyUK.Location = New System.Drawing.Point(189, 414)
        Me.PicDiplyUK.Margin = New System.Windows.Forms.Padding(0)
        Me.PicDiplyUK.Name = "PicDiplyUK"
        Me.PicDiplyUK.Size = New System.Drawing.Size(32, 32)
        Me.PicDiplyUK.TabIndex = 548
        Me.PicDiplyUK.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDiplyUK, "Diply")
        Me.PicDiplyUK.Visible = False
        '
        'PicLADbibleUK
        '
        Me.PicLADbibleUK.BackColor = System.Drawing.Color.Black
        Me.PicLADbibleUK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicLADbibleUK.Image = My.Resources.Resources.LADbibleAU
        Me.PicLADbibleUK.Location = New System.Drawing.Point(389, 414)
        Me.PicLADbibleUK.Margin = New System.Windows.Forms.Padding(0)
        Me.PicLADbibleUK.Name = "PicLADbibleUK"
        Me.PicLADbibleUK.Size = New System.Drawing.Size(32, 32)
        Me.PicLADbibleUK.TabIndex = 547
        Me.PicLADbibleUK.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicLADbibleUK, "LAD bible")
        Me.PicLADbibleUK.Visible = False
        '
        'PicWeatherUS
        '
        Me.PicWeatherUS.BackColor = System.Drawing.Color.Black
        Me.PicWeatherUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWeatherUS.Image = My.Resources.Resources.Weather
        Me.PicWeatherUS.Location = New System.Drawing.Point(429, 510)
        Me.PicWeatherUS.Margin = New System.Windows.Forms.Padding(0)
        Me.PicWeatherUS.Name = "PicWeatherUS"
        Me.PicWeatherUS.Size = New System.Drawing.Size(32, 32)
        Me.PicWeatherUS.TabIndex = 546
        Me.PicWeatherUS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicWeatherUS, "Weather")
        Me.PicWeatherUS.Visible = False
        '
        'PicGoogleCa
        '
        Me.PicGoogleCa.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleCa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleCa.Image = CType(resources.GetObject("PicGoogleCa.Image"), System.Drawing.Image)
        Me.PicGoogleCa.Location = New System.Drawing.Point(269, 446)
        Me.PicGoogleCa.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleCa.Name = "PicGoogleCa"
        Me.PicGoogleCa.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleCa.TabIndex = 544
        Me.PicGoogleCa.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleCa, "Google (Canada)")
        Me.PicGoogleCa.Visible = False
        '
        'PicEbayCA
        '
        Me.PicEbayCA.BackColor = System.Drawing.Color.Transparent
        Me.PicEbayCA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEbayCA.Image = My.Resources.Resources.EbayGermany32
        Me.PicEbayCA.Location = New System.Drawing.Point(229, 446)
        Me.PicEbayCA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicEbayCA.Name = "PicEbayCA"
        Me.PicEbayCA.Size = New System.Drawing.Size(32, 32)
        Me.PicEbayCA.TabIndex = 543
        Me.PicEbayCA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEbayCA, "Ebay (Canada)")
        Me.PicEbayCA.Visible = False
        '
        'PicAmazonCA
        '
        Me.PicAmazonCA.BackColor = System.Drawing.Color.Transparent
        Me.PicAmazonCA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicAmazonCA.Image = My.Resources.Resources.AmazonGermany32
        Me.PicAmazonCA.Location = New System.Drawing.Point(29, 446)
        Me.PicAmazonCA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAmazonCA.Name = "PicAmazonCA"
        Me.PicAmazonCA.Size = New System.Drawing.Size(32, 32)
        Me.PicAmazonCA.TabIndex = 542
        Me.PicAmazonCA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAmazonCA, "Amazon (Canada)")
        Me.PicAmazonCA.Visible = False
        '
        'PicEbayAU
        '
        Me.PicEbayAU.BackColor = System.Drawing.Color.Transparent
        Me.PicEbayAU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEbayAU.Image = My.Resources.Resources.EbayGermany32
        Me.PicEbayAU.Location = New System.Drawing.Point(189, 478)
        Me.PicEbayAU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicEbayAU.Name = "PicEbayAU"
        Me.PicEbayAU.Size = New System.Drawing.Size(32, 32)
        Me.PicEbayAU.TabIndex = 541
        Me.PicEbayAU.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEbayAU, "Ebay (Australia)")
        Me.PicEbayAU.Visible = False
        '
        'PicGoogleAU
        '
        Me.PicGoogleAU.BackColor = System.Drawing.Color.Transparent
        Me.PicGoogleAU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogleAU.Image = CType(resources.GetObject("PicGoogleAU.Image"), System.Drawing.Image)
        Me.PicGoogleAU.Location = New System.Drawing.Point(229, 478)
        Me.PicGoogleAU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGoogleAU.Name = "PicGoogleAU"
        Me.PicGoogleAU.Size = New System.Drawing.Size(32, 32)
        Me.PicGoogleAU.TabIndex = 540
        Me.PicGoogleAU.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGoogleAU, "Google (Australia)")
        Me.PicGoogleAU.Visible = False
        '
        'PicCBCca
        '
        Me.PicCBCca.BackColor = System.Drawing.Color.Black
        Me.PicCBCca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCBCca.Image = My.Resources.Resources.CBCca
        Me.PicCBCca.Location = New System.Drawing.Point(109, 446)
        Me.PicCBCca.Margin = New System.Windows.Forms.Padding(0)
        Me.PicCBCca.Name = "PicCBCca"
        Me.PicCBCca.Size = New System.Drawing.Size(32, 32)
        Me.PicCBCca.TabIndex = 539
        Me.PicCBCca.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCBCca, "CBC")
        Me.PicCBCca.Visible = False
        '
        'PicKijijiCA
        '
        Me.PicKijijiCA.BackColor = System.Drawing.Color.Transparent
        Me.PicKijijiCA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicKijijiCA.Image = My.Resources.Resources.KijijiCA
        Me.PicKijijiCA.Location = New System.Drawing.Point(349, 446)
        Me.PicKijijiCA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicKijijiCA.Name = "PicKijijiCA"
        Me.PicKijijiCA.Size = New System.Drawing.Size(32, 32)
        Me.PicKijijiCA.TabIndex = 538
        Me.PicKijijiCA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicKijijiCA, "Kijiji")
        Me.PicKijijiCA.Visible = False
        '
        'PicWeatherNetCA
        '
        Me.PicWeatherNetCA.BackColor = System.Drawing.Color.Black
        Me.PicWeatherNetCA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicWeatherNetCA.Image = My.Resources.Resources.TheweathernetworkCA
        Me.PicWeatherNetCA.Location = New System.Drawing.Point(469, 446)
        Me.PicWeatherNetCA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicWeatherNetCA.Name = "PicWeatherNetCA"
        Me.PicWeatherNetCA.Size = New System.Drawing.Size(32, 32)
        Me.PicWeatherNetCA.TabIndex = 537
        Me.PicWeatherNetCA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicWeatherNetCA, "Weather Net")
        Me.PicWeatherNetCA.Visible = False
        '
        'PicCraigsListCA
        '
        Me.PicCraigsListCA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicCraigsListCA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCraigsListCA.Image = My.Resources.Resources.craigslist32
        Me.PicCraigsListCA.Location = New System.Drawing.Point(149, 446)
        Me.PicCraigsListCA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicCraigsListCA.Name = "PicCraigsListCA"
        Me.PicCraigsListCA.Size = New System.Drawing.Size(32, 32)
        Me.PicCraigsListCA.TabIndex = 534
        Me.PicCraigsListCA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCraigsListCA, "Craigs List")
        Me.PicCraigsListCA.Visible = False
        '
        'PicGfycatCA
        '
        Me.PicGfycatCA.BackColor = System.Drawing.Color.Transparent
        Me.PicGfycatCA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGfycatCA.Image = My.Resources.Resources.gfycatCA
        Me.PicGfycatCA.Location = New System.Drawing.Point(309, 446)
        Me.PicGfycatCA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicGfycatCA.Name = "PicGfycatCA"
        Me.PicGfycatCA.Size = New System.Drawing.Size(32, 32)
        Me.PicGfycatCA.TabIndex = 533
        Me.PicGfycatCA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicGfycatCA, "Gfycat")
        Me.PicGfycatCA.Visible = False
        '
        'PicTDca
        '
        Me.PicTDca.BackColor = System.Drawing.Color.Black
        Me.PicTDca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicTDca.Image = My.Resources.Resources.TdCA
        Me.PicTDca.Location = New System.Drawing.Point(429, 446)
        Me.PicTDca.Margin = New System.Windows.Forms.Padding(0)
        Me.PicTDca.Name = "PicTDca"
        Me.PicTDca.Size = New System.Drawing.Size(32, 32)
        Me.PicTDca.TabIndex = 532
        Me.PicTDca.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicTDca, "TD")
        Me.PicTDca.Visible = False
        '
        'PicDiplyCA
        '
        Me.PicDiplyCA.BackColor = System.Drawing.Color.Black
        Me.PicDiplyCA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicDiplyCA.Image = My.Resources.Resources.diply
        Me.PicDiplyCA.Location = New System.Drawing.Point(189, 446)
        Me.PicDiplyCA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicDiplyCA.Name = "PicDiplyCA"
        Me.PicDiplyCA.Size = New System.Drawing.Size(32, 32)
        Me.PicDiplyCA.TabIndex = 531
        Me.PicDiplyCA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDiplyCA, "Diply")
        Me.PicDiplyCA.Visible = False
        '
        'PicBestBuyCA
        '
        Me.PicBestBuyCA.BackColor = System.Drawing.Color.White
        Me.PicBestBuyCA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBestBuyCA.Image = My.Resources.Resources.bestbuyCA
        Me.PicBestBuyCA.Location = New System.Drawing.Point(69, 446)
        Me.PicBestBuyCA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBestBuyCA.Name = "PicBestBuyCA"
        Me.PicBestBuyCA.Size = New System.Drawing.Size(32, 32)
        Me.PicBestBuyCA.TabIndex = 530
        Me.PicBestBuyCA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBestBuyCA, "Best Buy (Canada)")
        Me.PicBestBuyCA.Visible = False
        '
        'PicRoyalBankCA
        '
        Me.PicRoyalBankCA.BackColor = System.Drawing.Color.Transparent
        Me.PicRoyalBankCA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicRoyalBankCA.Image = My.Resources.Resources.RoyalbankCA
        Me.PicRoyalBankCA.Location = New System.Drawing.Point(389, 446)
        Me.PicRoyalBankCA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicRoyalBankCA.Name = "PicRoyalBankCA"
        Me.PicRoyalBankCA.Size = New System.Drawing.Size(32, 32)
        Me.PicRoyalBankCA.TabIndex = 536
        Me.PicRoyalBankCA.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicRoyalBankCA, "RoyalBank")
        Me.PicRoyalBankCA.Visible = False
        '
        'PicIMDbUS
        '
        Me.PicIMDbUS.BackColor = System.Drawing.Color.Transparent
        Me.PicIMDbUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicIMDbUS.Image = My.Resources.Resources.IMDb32
        Me.PicIMDbUS.Location = New System.Drawing.Point(269, 510)
        Me.PicIMDbUS.Margin = New System.Windows.Forms.Padding(0)
        Me.PicIMDbUS.Name = "PicIMDbUS"
        Me.PicIMDbUS.Size = New System.Drawing.Size(32, 32)
        Me.PicIMDbUS.TabIndex = 528
        Me.PicIMDbUS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicIMDbUS, "IMDb")
        Me.PicIMDbUS.Visible = False
        '
        'PicPayPalUS
        '
        Me.PicPayPalUS.BackColor = System.Drawing.Color.Transparent
        Me.PicPayPalUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicPayPalUS.Image = My.Resources.Resources.Paypal32
        Me.PicPayPalUS.Location = New System.Drawing.Point(349, 510)
        Me.PicPayPalUS.Margin = New System.Windows.Forms.Padding(0)
        Me.PicPayPalUS.Name = "PicPayPalUS"
        Me.PicPayPalUS.Size = New System.Drawing.Size(32, 32)
        Me.PicPayPalUS.TabIndex = 525
        Me.PicPayPalUS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPayPalUS, "PayPal")
        Me.PicPayPalUS.Visible = False
        '
        'PicCraigsListUS
        '
        Me.PicCraigsListUS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PicCraigsListUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCraigsListUS.Image = My.Resources.Resources.craigslist32
        Me.PicCraigsListUS.Location = New System.Drawing.Point(149, 510)
    End Sub

End Class
