Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.ContextYTD = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuHelpDownloaders = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloaderInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuFreeYouTubeDownloader = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuYTDVideoDownloader = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuUmmyVideoDownloader = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFLVdownloader = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.GetFreeYouTubeDownloader = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetYTDVideoDownloader = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetUmmyVideoDownloader = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetFLVDownloaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicZillow = New System.Windows.Forms.PictureBox()
        Me.PicspriCamKids = New System.Windows.Forms.PictureBox()
        Me.Picbas = New System.Windows.Forms.PictureBox()
        Me.Picantarcticanimation = New System.Windows.Forms.PictureBox()
        Me.Piccoolantarctica = New System.Windows.Forms.PictureBox()
        Me.Picsouthpole = New System.Windows.Forms.PictureBox()
        Me.Picphotolibrary = New System.Windows.Forms.PictureBox()
        Me.Picarmadaproject = New System.Windows.Forms.PictureBox()
        Me.Picclassroomantarctica = New System.Windows.Forms.PictureBox()
        Me.Picmartingrund = New System.Windows.Forms.PictureBox()
        Me.Picbpcrc = New System.Windows.Forms.PictureBox()
        Me.Picantarcticawebcams = New System.Windows.Forms.PictureBox()
        Me.Picdiscoveringantarctica = New System.Windows.Forms.PictureBox()
        Me.PicVanguardngrNG = New System.Windows.Forms.PictureBox()
        Me.PicGoogleNG = New System.Windows.Forms.PictureBox()
        Me.PicBloggerNG = New System.Windows.Forms.PictureBox()
        Me.PicKongaNG = New System.Windows.Forms.PictureBox()
        Me.PicPunchngNG = New System.Windows.Forms.PictureBox()
        Me.PicNairaland = New System.Windows.Forms.PictureBox()
        Me.PicGoalNG = New System.Windows.Forms.PictureBox()
        Me.PicJumiaNG = New System.Windows.Forms.PictureBox()
        Me.PicNaijNG = New System.Windows.Forms.PictureBox()
        Me.PicGtbankNG = New System.Windows.Forms.PictureBox()
        Me.PicBlogspotNG = New System.Windows.Forms.PictureBox()
        Me.PicLindaikejisblogNG = New System.Windows.Forms.PictureBox()
        Me.PicGoogleHK = New System.Windows.Forms.PictureBox()
        Me.PicTelegraaf = New System.Windows.Forms.PictureBox()
        Me.PicGoogleNL = New System.Windows.Forms.PictureBox()
        Me.PicAd = New System.Windows.Forms.PictureBox()
        Me.PicMarktplaats = New System.Windows.Forms.PictureBox()
        Me.PicRabobank = New System.Windows.Forms.PictureBox()
        Me.PicNu = New System.Windows.Forms.PictureBox()
        Me.PicBol = New System.Windows.Forms.PictureBox()
        Me.PicIng = New System.Windows.Forms.PictureBox()
        Me.PicOffice = New System.Windows.Forms.PictureBox()
        Me.PicDiply = New System.Windows.Forms.PictureBox()
        Me.PicAbnamro = New System.Windows.Forms.PictureBox()
        Me.PicNos = New System.Windows.Forms.PictureBox()
        Me.PicBBCuk = New System.Windows.Forms.PictureBox()
        Me.PicBt = New System.Windows.Forms.PictureBox()
        Me.PicDailyMail = New System.Windows.Forms.PictureBox()
        Me.PicRightMove = New System.Windows.Forms.PictureBox()
        Me.PicGuardian = New System.Windows.Forms.PictureBox()
        Me.PicSportBible = New System.Windows.Forms.PictureBox()
        Me.PicGovUK = New System.Windows.Forms.PictureBox()
        Me.PicGoogleUK = New System.Windows.Forms.PictureBox()
        Me.PicEbayUK = New System.Windows.Forms.PictureBox()
        Me.PicAmazonUK = New System.Windows.Forms.PictureBox()
        Me.PicDiplyUK = New System.Windows.Forms.PictureBox()
        Me.PicLADbibleUK = New System.Windows.Forms.PictureBox()
        Me.PicWeatherUS = New System.Windows.Forms.PictureBox()
        Me.PicGoogleCa = New System.Windows.Forms.PictureBox()
        Me.PicEbayCA = New System.Windows.Forms.PictureBox()
        Me.PicAmazonCA = New System.Windows.Forms.PictureBox()
        Me.PicEbayAU = New System.Windows.Forms.PictureBox()
        Me.PicGoogleAU = New System.Windows.Forms.PictureBox()
        Me.PicCBCca = New System.Windows.Forms.PictureBox()
        Me.PicKijijiCA = New System.Windows.Forms.PictureBox()
        Me.PicWeatherNetCA = New System.Windows.Forms.PictureBox()
        Me.PicCraigsListCA = New System.Windows.Forms.PictureBox()
        Me.PicGfycatCA = New System.Windows.Forms.PictureBox()
        Me.PicTDca = New System.Windows.Forms.PictureBox()
        Me.PicDiplyCA = New System.Windows.Forms.PictureBox()
        Me.PicBestBuyCA = New System.Windows.Forms.PictureBox()
        Me.PicRoyalBankCA = New System.Windows.Forms.PictureBox()
        Me.PicIMDbUS = New System.Windows.Forms.PictureBox()
        Me.PicPayPalUS = New System.Windows.Forms.PictureBox()
        Me.PicCraigsListUS = New System.Windows.Forms.PictureBox()
        Me.PicgoUS = New System.Windows.Forms.PictureBox()
        Me.PicTumblrUS = New System.Windows.Forms.PictureBox()
        Me.PicESPNgoUS = New System.Windows.Forms.PictureBox()
        Me.PicImgurUS = New System.Windows.Forms.PictureBox()
        Me.PicBOMau = New System.Windows.Forms.PictureBox()
        Me.PicNewsAU = New System.Windows.Forms.PictureBox()
        Me.PicLADbibleAU = New System.Windows.Forms.PictureBox()
        Me.PicSeekAU = New System.Windows.Forms.PictureBox()
        Me.PicCommBankAU = New System.Windows.Forms.PictureBox()
        Me.PicGumtreeAU = New System.Windows.Forms.PictureBox()
        Me.PicSMHau = New System.Windows.Forms.PictureBox()
        Me.PicDiplyAU = New System.Windows.Forms.PictureBox()
        Me.PicABCau = New System.Windows.Forms.PictureBox()
        Me.PicRealEstateAU = New System.Windows.Forms.PictureBox()
        Me.PicInstagram = New System.Windows.Forms.PictureBox()
        Me.PicUnamMX = New System.Windows.Forms.PictureBox()
        Me.PicEluniversalMX = New System.Windows.Forms.PictureBox()
        Me.PicAmazonMX = New System.Windows.Forms.PictureBox()
        Me.PicMercadolibreMX = New System.Windows.Forms.PictureBox()
        Me.PicSegundamanoMX = New System.Windows.Forms.PictureBox()
        Me.PicReimageplusMX = New System.Windows.Forms.PictureBox()
        Me.PicDebateMX = New System.Windows.Forms.PictureBox()
        Me.PicLinioMX = New System.Windows.Forms.PictureBox()
        Me.PicGoogleMX = New System.Windows.Forms.PictureBox()
        Me.PicSopitasMX = New System.Windows.Forms.PictureBox()
        Me.PicReddit = New System.Windows.Forms.PictureBox()
        Me.PicNetflix = New System.Windows.Forms.PictureBox()
        Me.PicGoogleBR = New System.Windows.Forms.PictureBox()
        Me.PicOlxBR = New System.Windows.Forms.PictureBox()
        Me.PicReclameaquiBR = New System.Windows.Forms.PictureBox()
        Me.PicUolBR = New System.Windows.Forms.PictureBox()
        Me.PicCaixaBR = New System.Windows.Forms.PictureBox()
        Me.PicFatosdesconhecidosBR = New System.Windows.Forms.PictureBox()
        Me.PicAmericanasBR = New System.Windows.Forms.PictureBox()
        Me.PicMercadolivreBR = New System.Windows.Forms.PictureBox()
        Me.PicAbrilBR = New System.Windows.Forms.PictureBox()
        Me.PicGloboBR = New System.Windows.Forms.PictureBox()
        Me.PicMarcaES = New System.Windows.Forms.PictureBox()
        Me.PicMilanunciosES = New System.Windows.Forms.PictureBox()
        Me.PicElCorteInglesES = New System.Windows.Forms.PictureBox()
        Me.PicGoogleES = New System.Windows.Forms.PictureBox()
        Me.PicElmundoES = New System.Windows.Forms.PictureBox()
        Me.PicElpaisES = New System.Windows.Forms.PictureBox()
        Me.PicAsES = New System.Windows.Forms.PictureBox()
        Me.PicEbayES = New System.Windows.Forms.PictureBox()
        Me.PicAmazonES = New System.Windows.Forms.PictureBox()
        Me.PicAbcES = New System.Windows.Forms.PictureBox()
        Me.PicVkR = New System.Windows.Forms.PictureBox()
        Me.PicYandexR = New System.Windows.Forms.PictureBox()
        Me.PicSberbankR = New System.Windows.Forms.PictureBox()
        Me.PicRamblerR = New System.Windows.Forms.PictureBox()
        Me.PicMailR = New System.Windows.Forms.PictureBox()
        Me.PicOkR = New System.Windows.Forms.PictureBox()
        Me.PicGoogleR = New System.Windows.Forms.PictureBox()
        Me.PicLivejournalR = New System.Windows.Forms.PictureBox()
        Me.PicAvitoR = New System.Windows.Forms.PictureBox()
        Me.PicAliexpressR = New System.Windows.Forms.PictureBox()
        Me.PicUnicreditIT = New System.Windows.Forms.PictureBox()
        Me.PicSubitoIT = New System.Windows.Forms.PictureBox()
        Me.PicRepubblicaIT = New System.Windows.Forms.PictureBox()
        Me.PicPosteIT = New System.Windows.Forms.PictureBox()
        Me.PicGoogleIT = New System.Windows.Forms.PictureBox()
        Me.PicLiberoIT = New System.Windows.Forms.PictureBox()
        Me.PicEbayIT = New System.Windows.Forms.PictureBox()
        Me.PicGazzettaIT = New System.Windows.Forms.PictureBox()
        Me.PicCorriereIT = New System.Windows.Forms.PictureBox()
        Me.PicAmazonIT = New System.Windows.Forms.PictureBox()
        Me.PicCreditAgricoleFR = New System.Windows.Forms.PictureBox()
        Me.PicSfrFR = New System.Windows.Forms.PictureBox()
        Me.PicOrangeFR = New System.Windows.Forms.PictureBox()
        Me.PicLebonCoinFR = New System.Windows.Forms.PictureBox()
        Me.PicGoogleFR = New System.Windows.Forms.PictureBox()
        Me.PicFreeFR = New System.Windows.Forms.PictureBox()
        Me.PicEbayFR = New System.Windows.Forms.PictureBox()
        Me.PicCdiscountFR = New System.Windows.Forms.PictureBox()
        Me.PicBuzzFilFR = New System.Windows.Forms.PictureBox()
        Me.PicAmazonFR = New System.Windows.Forms.PictureBox()
        Me.PicWebGer = New System.Windows.Forms.PictureBox()
        Me.PicTonlineGer = New System.Windows.Forms.PictureBox()
        Me.PicSpiegelGer = New System.Windows.Forms.PictureBox()
        Me.PicMobileGer = New System.Windows.Forms.PictureBox()
        Me.PicGmxGer = New System.Windows.Forms.PictureBox()
        Me.PicEbayGer = New System.Windows.Forms.PictureBox()
        Me.PicChipGer = New System.Windows.Forms.PictureBox()
        Me.PicBildGer = New System.Windows.Forms.PictureBox()
        Me.PicAmazonGer = New System.Windows.Forms.PictureBox()
        Me.PicGoogleGer = New System.Windows.Forms.PictureBox()
        Me.PicYahooJapan = New System.Windows.Forms.PictureBox()
        Me.PicRakutenJ = New System.Windows.Forms.PictureBox()
        Me.PicLiveDoorJ = New System.Windows.Forms.PictureBox()
        Me.PicKakakuJ = New System.Windows.Forms.PictureBox()
        Me.PicNicovideoJ = New System.Windows.Forms.PictureBox()
        Me.PicGoogleJ = New System.Windows.Forms.PictureBox()
        Me.PicFC2j = New System.Windows.Forms.PictureBox()
        Me.PicDMMj = New System.Windows.Forms.PictureBox()
        Me.PicAmebloJ = New System.Windows.Forms.PictureBox()
        Me.PicAmazonJap = New System.Windows.Forms.PictureBox()
        Me.PicSnapDeal = New System.Windows.Forms.PictureBox()
        Me.PicIndiaTimes = New System.Windows.Forms.PictureBox()
        Me.PichdfcBank = New System.Windows.Forms.PictureBox()
        Me.PicIciciBankIN = New System.Windows.Forms.PictureBox()
        Me.PicGoogleIN = New System.Windows.Forms.PictureBox()
        Me.PicpayTM = New System.Windows.Forms.PictureBox()
        Me.PicOnlineSBI = New System.Windows.Forms.PictureBox()
        Me.PicAmazonIN = New System.Windows.Forms.PictureBox()
        Me.PicStackOverflowIN = New System.Windows.Forms.PictureBox()
        Me.picFlipKart = New System.Windows.Forms.PictureBox()
        Me.picGmwCH = New System.Windows.Forms.PictureBox()
        Me.picSohuCH = New System.Windows.Forms.PictureBox()
        Me.pic360CH = New System.Windows.Forms.PictureBox()
        Me.picTmallCH = New System.Windows.Forms.PictureBox()
        Me.picHaoSouCH = New System.Windows.Forms.PictureBox()
        Me.picSina = New System.Windows.Forms.PictureBox()
        Me.picWeiboCH = New System.Windows.Forms.PictureBox()
        Me.picQQ = New System.Windows.Forms.PictureBox()
        Me.picBaidu = New System.Windows.Forms.PictureBox()
        Me.picMicrosoft = New System.Windows.Forms.PictureBox()
        Me.picMSN = New System.Windows.Forms.PictureBox()
        Me.picPinterest = New System.Windows.Forms.PictureBox()
        Me.picEbay = New System.Windows.Forms.PictureBox()
        Me.picAsk = New System.Windows.Forms.PictureBox()
        Me.picLinkedIn = New System.Windows.Forms.PictureBox()
        Me.picAmazon = New System.Windows.Forms.PictureBox()
        Me.picFaceBook = New System.Windows.Forms.PictureBox()
        Me.picTwitter = New System.Windows.Forms.PictureBox()
        Me.picTaoBao = New System.Windows.Forms.PictureBox()
        Me.ContextBanksUSA = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HowitworksBankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator57 = New System.Windows.Forms.ToolStripSeparator()
        Me.BankOfAmericaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CitiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForbesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WellsFargoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator56 = New System.Windows.Forms.ToolStripSeparator()
        Me.NoBankUSAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextNewsUSA = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HowitworksNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator59 = New System.Windows.Forms.ToolStripSeparator()
        Me.CNNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FoxNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HuffingtonPostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TheGuardianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NYtimesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator55 = New System.Windows.Forms.ToolStripSeparator()
        Me.NoNewsUSAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextStoresUSA = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HowitworksStoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator58 = New System.Windows.Forms.ToolStripSeparator()
        Me.BestBuyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HomeDepotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IkeaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TargetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WalmartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator54 = New System.Windows.Forms.ToolStripSeparator()
        Me.NoStoreUSAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextSpeech = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ClickEachEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripGoWorlds = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator()
        Me.LaunchWebsitesToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMoreCommands = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyDesktopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator53 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMyPC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator52 = New System.Windows.Forms.ToolStripSeparator()
        Me.contextMyNotes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator47 = New System.Windows.Forms.ToolStripSeparator()
        Me.MyMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripReadToMe = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator46 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator49 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTip = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextForBestResults = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextBeep = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextCustomWeb1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomWeb1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCustom1URL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom1Name = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuCustom1Notes = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom1Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom1Remove = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextCustomWeb2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomWeb2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCustom2URL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom2Name = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuCustom2Notes = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom2Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom2Remove = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCountry = New System.Windows.Forms.Label()
        Me.ContextCountries = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.contextAfrica = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextNigeria = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextAntarcticaContinent = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextAntarctica = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextAsia = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGOchina = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripIndia = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGOjapan = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGOrussia = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextAustraliaContinent = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripAustralia = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextEurope = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGOfrance = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGOgermany = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGoGreatBritain = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGOitaly = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGoNetherlands = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGOspain = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextNorthAmerica = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGoCanada = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMexico = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGOusa = New System.Windows.Forms.ToolStripMenuItem()
        Me.contextSouthAmerica = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripBrazil = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator48 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripGoWorld = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnHide2 = New System.Windows.Forms.Button()
        Me.btnDesktop = New System.Windows.Forms.Button()
        Me.ContextRight = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemShowVideos = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.StripColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator60 = New System.Windows.Forms.ToolStripSeparator()
        Me.ComputerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SleepToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator50 = New System.Windows.Forms.ToolStripSeparator()
        Me.RestartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShutdownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.GoWorldSiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator51 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextNotify = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowGOwindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.VisitWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.contextExitProgram = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblBottom = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.lblCustom1 = New System.Windows.Forms.Label()
        Me.lblCustom2 = New System.Windows.Forms.Label()
        Me.lblCustom3 = New System.Windows.Forms.Label()
        Me.ContextCustomWeb3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomWeb3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCustom3URL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom3Name = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuCustom3Notes = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom3Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom3Remove = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCustom4 = New System.Windows.Forms.Label()
        Me.ContextCustomWeb4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomWeb4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCustom4URL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom4Name = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuCustom4Notes = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom4Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom4Remove = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCustom5 = New System.Windows.Forms.Label()
        Me.ContextCustomWeb5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomWeb5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCustom5URL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom5Name = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuCustom5Notes = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom5Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom5Remove = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCustom10 = New System.Windows.Forms.Label()
        Me.ContextCustomWeb10 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomWeb10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCustom10URL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom10Name = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuCustom10Notes = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom10Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom10Remove = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCustom9 = New System.Windows.Forms.Label()
        Me.ContextCustomWeb9 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomWeb9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCustom9URL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom9Name = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuCustom9Notes = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom9Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom9Remove = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCustom8 = New System.Windows.Forms.Label()
        Me.ContextCustomWeb8 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomWeb8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCustom8URL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom8Name = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuCustom8Notes = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom8Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom8Remove = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCustom7 = New System.Windows.Forms.Label()
        Me.ContextCustomWeb7 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomWeb7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCustom7URL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom7Name = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuCustom7Notes = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom7Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom7Remove = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCustom6 = New System.Windows.Forms.Label()
        Me.ContextCustomWeb6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CustomWeb6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCustom6URL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom6Name = New System.Windows.Forms.ToolStripTextBox()
        Me.MenuCustom6Notes = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom6Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCustom6Remove = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblDetected = New System.Windows.Forms.Label()
        Me.lblQuietSpeaking = New System.Windows.Forms.Label()
        Me.lblQuietMusic = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.ContextMenuMyMail = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HowitworksMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator61 = New System.Windows.Forms.ToolStripSeparator()
        Me.AOLMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleMailGmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftMailOutlookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YahooMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator()
        Me.MyMailCustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMyMailURL = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContextMailSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContextMailRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListenTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ClearTextTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblBlueBar = New System.Windows.Forms.Label()
        Me.lblCatSeparatorUSA = New System.Windows.Forms.Label()
        Me.lblMyPC = New System.Windows.Forms.Label()
        Me.lblDownloaders = New System.Windows.Forms.Label()
        Me.lblMyNotes = New System.Windows.Forms.Label()
        Me.lblREad2Me = New System.Windows.Forms.Label()
        Me.lblSpeech = New System.Windows.Forms.Label()
        Me.lblMyTools = New System.Windows.Forms.Label()
        Me.lblMyMail = New System.Windows.Forms.Label()
        Me.PicBanksUSA = New System.Windows.Forms.PictureBox()
        Me.PicNewsUSA = New System.Windows.Forms.PictureBox()
        Me.PicStoresUSA = New System.Windows.Forms.PictureBox()
        Me.TextBox = New System.Windows.Forms.TextBox()
        Me.btnGoogle = New System.Windows.Forms.Button()
        Me.btnYouTube = New System.Windows.Forms.Button()
        Me.btnBing = New System.Windows.Forms.Button()
        Me.btnWiki = New System.Windows.Forms.Button()
        Me.btnYahoo = New System.Windows.Forms.Button()
        Me.PicTopBar = New System.Windows.Forms.PictureBox()
        Me.picMyPC = New System.Windows.Forms.PictureBox()
        Me.picYTDownloader = New System.Windows.Forms.PictureBox()
        Me.PicMyNotes = New System.Windows.Forms.PictureBox()
        Me.PicSpeaker = New System.Windows.Forms.PictureBox()
        Me.PicMic = New System.Windows.Forms.PictureBox()
        Me.PicToolsThings = New System.Windows.Forms.PictureBox()
        Me.PicMailBox = New System.Windows.Forms.PictureBox()
        Me.PicEarthRotate = New System.Windows.Forms.PictureBox()
        Me.PicEarth = New System.Windows.Forms.PictureBox()
        Me.PicOpen1BR = New System.Windows.Forms.PictureBox()
        Me.PicOpen1CH = New System.Windows.Forms.PictureBox()
        Me.PicOpen1ES = New System.Windows.Forms.PictureBox()
        Me.PicOpen1FR = New System.Windows.Forms.PictureBox()
        Me.PicOpen1GR = New System.Windows.Forms.PictureBox()
        Me.PicOpen1IN = New System.Windows.Forms.PictureBox()
        Me.PicOpen1IT = New System.Windows.Forms.PictureBox()
        Me.PicOpen1JP = New System.Windows.Forms.PictureBox()
        Me.PicOpen1MX = New System.Windows.Forms.PictureBox()
        Me.PicOpen1RU = New System.Windows.Forms.PictureBox()
        Me.PicOpen2BR = New System.Windows.Forms.PictureBox()
        Me.PicOpen2ES = New System.Windows.Forms.PictureBox()
        Me.PicOpen2FR = New System.Windows.Forms.PictureBox()
        Me.PicOpen2GR = New System.Windows.Forms.PictureBox()
        Me.PicOpen2IN = New System.Windows.Forms.PictureBox()
        Me.PicOpen2IT = New System.Windows.Forms.PictureBox()
        Me.PicOpen2JP = New System.Windows.Forms.PictureBox()
        Me.PicOpen2MX = New System.Windows.Forms.PictureBox()
        Me.PicOpen2RU = New System.Windows.Forms.PictureBox()
        CType(Me.PicZillow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicspriCamKids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picbas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picantarcticanimation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Piccoolantarctica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picsouthpole, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picphotolibrary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picarmadaproject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picclassroomantarctica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picmartingrund, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picbpcrc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picantarcticawebcams, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picdiscoveringantarctica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicVanguardngrNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBloggerNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKongaNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPunchngNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNairaland, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoalNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicJumiaNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNaijNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGtbankNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBlogspotNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLindaikejisblogNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleHK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTelegraaf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleNL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMarktplaats, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRabobank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicIng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOffice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDiply, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbnamro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBBCuk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDailyMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRightMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGuardian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSportBible, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGovUK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleUK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEbayUK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmazonUK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDiplyUK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLADbibleUK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWeatherUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleCa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEbayCA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmazonCA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEbayAU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleAU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCBCca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKijijiCA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWeatherNetCA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCraigsListCA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGfycatCA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTDca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDiplyCA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBestBuyCA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRoyalBankCA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicIMDbUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPayPalUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCraigsListUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicgoUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTumblrUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicESPNgoUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicImgurUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBOMau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNewsAU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLADbibleAU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSeekAU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCommBankAU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGumtreeAU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSMHau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDiplyAU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicABCau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRealEstateAU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicInstagram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicUnamMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEluniversalMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmazonMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMercadolibreMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSegundamanoMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicReimageplusMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDebateMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLinioMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSopitasMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicReddit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNetflix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOlxBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicReclameaquiBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicUolBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCaixaBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFatosdesconhecidosBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmericanasBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMercadolivreBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbrilBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGloboBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMarcaES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMilanunciosES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicElCorteInglesES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicElmundoES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicElpaisES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAsES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEbayES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmazonES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbcES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicVkR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicYandexR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSberbankR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRamblerR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMailR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOkR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLivejournalR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAvitoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAliexpressR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicUnicreditIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSubitoIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRepubblicaIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPosteIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLiberoIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEbayIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGazzettaIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCorriereIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmazonIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCreditAgricoleFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSfrFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOrangeFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLebonCoinFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFreeFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEbayFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicCdiscountFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBuzzFilFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmazonFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWebGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTonlineGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSpiegelGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMobileGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGmxGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEbayGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicChipGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBildGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmazonGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleGer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicYahooJapan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRakutenJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLiveDoorJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicKakakuJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNicovideoJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFC2j, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDMMj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmebloJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmazonJap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSnapDeal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicIndiaTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PichdfcBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicIciciBankIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGoogleIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicpayTM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOnlineSBI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAmazonIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStackOverflowIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFlipKart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGmwCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSohuCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic360CH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTmallCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHaoSouCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWeiboCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBaidu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMicrosoft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMSN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPinterest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEbay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAsk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLinkedIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAmazon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFaceBook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTwitter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTaoBao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBanksUSA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNewsUSA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStoresUSA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMyPC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYTDownloader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMyNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSpeaker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicToolsThings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMailBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEarthRotate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEarth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen1BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen1CH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen1ES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen1FR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen1GR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen1IN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen1IT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen1JP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen1MX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen1RU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen2BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen2ES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen2FR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen2GR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen2IN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen2IT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen2JP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen2MX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOpen2RU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextYTD.SuspendLayout()
        Me.ContextBanksUSA.SuspendLayout()
        Me.ContextNewsUSA.SuspendLayout()
        Me.ContextStoresUSA.SuspendLayout()
        Me.ContextSpeech.SuspendLayout()
        Me.ContextCustomWeb1.SuspendLayout()
        Me.ContextCustomWeb2.SuspendLayout()
        Me.ContextCountries.SuspendLayout()
        Me.ContextRight.SuspendLayout()
        Me.ContextNotify.SuspendLayout()
        Me.ContextCustomWeb3.SuspendLayout()
        Me.ContextCustomWeb4.SuspendLayout()
        Me.ContextCustomWeb5.SuspendLayout()
        Me.ContextCustomWeb10.SuspendLayout()
        Me.ContextCustomWeb9.SuspendLayout()
        Me.ContextCustomWeb8.SuspendLayout()
        Me.ContextCustomWeb7.SuspendLayout()
        Me.ContextCustomWeb6.SuspendLayout()
        Me.ContextMenuMyMail.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextYTD
        '
        Me.ContextYTD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextYTD.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextYTD.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuHelpDownloaders, Me.ToolStripSeparator6, Me.MenuFreeYouTubeDownloader, Me.MenuYTDVideoDownloader, Me.MenuUmmyVideoDownloader, Me.MenuFLVdownloader, Me.ToolStripSeparator7, Me.GetFreeYouTubeDownloader, Me.GetYTDVideoDownloader, Me.GetUmmyVideoDownloader, Me.GetFLVDownloaderToolStripMenuItem})
        Me.ContextYTD.Name = "ContextYTD"
        Me.ContextYTD.Size = New System.Drawing.Size(548, 400)
        '
        'MenuHelpDownloaders
        '
        Me.MenuHelpDownloaders.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DownloaderInformationToolStripMenuItem})
        Me.MenuHelpDownloaders.Image = My.Resources.Resources.hint
        Me.MenuHelpDownloaders.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuHelpDownloaders.Name = "MenuHelpDownloaders"
        Me.MenuHelpDownloaders.Size = New System.Drawing.Size(547, 38)
        Me.MenuHelpDownloaders.Text = "Help"
        '
        'DownloaderInformationToolStripMenuItem
        '
        Me.DownloaderInformationToolStripMenuItem.Image = My.Resources.Resources.hint
        Me.DownloaderInformationToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DownloaderInformationToolStripMenuItem.Name = "DownloaderInformationToolStripMenuItem"
        Me.DownloaderInformationToolStripMenuItem.Size = New System.Drawing.Size(330, 38)
        Me.DownloaderInformationToolStripMenuItem.Text = "Downloader Information"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(544, 6)
        '
        'MenuFreeYouTubeDownloader
        '
        Me.MenuFreeYouTubeDownloader.Image = My.Resources.Resources.video
        Me.MenuFreeYouTubeDownloader.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuFreeYouTubeDownloader.Name = "MenuFreeYouTubeDownloader"
        Me.MenuFreeYouTubeDownloader.Size = New System.Drawing.Size(547, 38)
        Me.MenuFreeYouTubeDownloader.Text = "Free YouTube Downloader"
        '
        'MenuYTDVideoDownloader
        '
        Me.MenuYTDVideoDownloader.Image = My.Resources.Resources.ytd32
        Me.MenuYTDVideoDownloader.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuYTDVideoDownloader.Name = "MenuYTDVideoDownloader"
        Me.MenuYTDVideoDownloader.Size = New System.Drawing.Size(547, 38)
        Me.MenuYTDVideoDownloader.Text = "YTD Video Downloader"
        '
        'MenuUmmyVideoDownloader
        '
        Me.MenuUmmyVideoDownloader.Image = My.Resources.Resources.Ummy32
        Me.MenuUmmyVideoDownloader.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuUmmyVideoDownloader.Name = "MenuUmmyVideoDownloader"
        Me.MenuUmmyVideoDownloader.Size = New System.Drawing.Size(547, 38)
        Me.MenuUmmyVideoDownloader.Text = "Ummy Video Downloader"
        '
        'MenuFLVdownloader
        '
        Me.MenuFLVdownloader.Image = My.Resources.Resources.video
        Me.MenuFLVdownloader.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuFLVdownloader.Name = "MenuFLVdownloader"
        Me.MenuFLVdownloader.Size = New System.Drawing.Size(547, 38)
        Me.MenuFLVdownloader.Text = "FLV Downloader"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(544, 6)
        '
        'GetFreeYouTubeDownloader
        '
        Me.GetFreeYouTubeDownloader.Image = My.Resources.Resources.video
        Me.GetFreeYouTubeDownloader.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GetFreeYouTubeDownloader.Name = "GetFreeYouTubeDownloader"
        Me.GetFreeYouTubeDownloader.Size = New System.Drawing.Size(547, 38)
        Me.GetFreeYouTubeDownloader.Text = "Get ... Free YouTube Downloader"
        '
        'GetUmmyVideoDownloader
        '
        Me.GetUmmyVideoDownloader.Image = My.Resources.Resources.Ummy32
        Me.GetUmmyVideoDownloader.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GetUmmyVideoDownloader.Name = "GetUmmyVideoDownloader"
        Me.GetUmmyVideoDownloader.Size = New System.Drawing.Size(547, 38)
        Me.GetUmmyVideoDownloader.Text = "Get ... Ummy Video Downloader"
        '
        'GetFLVDownloaderToolStripMenuItem
        '
        Me.GetFLVDownloaderToolStripMenuItem.Image = My.Resources.Resources.video
        Me.GetFLVDownloaderToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GetFLVDownloaderToolStripMenuItem.Name = "GetFLVDownloaderToolStripMenuItem"
        Me.GetFLVDownloaderToolStripMenuItem.Size = New System.Drawing.Size(547, 38)
        Me.GetFLVDownloaderToolStripMenuItem.Text = "Get ... FLV Downloader"
        '
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        Me.PicBanksUSA.Image = My.Resources.Resources.bank32
        Me.PicBanksUSA.Location = New System.Drawing.Point(29, 510)
        Me.PicBanksUSA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicBanksUSA.Name = "PicBanksUSA"
        Me.PicBanksUSA.Size = New System.Drawing.Size(32, 32)
        Me.PicBanksUSA.TabIndex = 632
        Me.PicBanksUSA.TabStop = False
        Me.PicBanksUSA.Visible = False
        '
        'PicNewsUSA
        '
        Me.PicNewsUSA.BackColor = System.Drawing.Color.Transparent
        Me.PicNewsUSA.ContextMenuStrip = Me.ContextNewsUSA
        Me.PicNewsUSA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicNewsUSA.Image = My.Resources.Resources.news32
        Me.PicNewsUSA.Location = New System.Drawing.Point(69, 510)
        Me.PicNewsUSA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicNewsUSA.Name = "PicNewsUSA"
        Me.PicNewsUSA.Size = New System.Drawing.Size(32, 32)
        Me.PicNewsUSA.TabIndex = 633
        Me.PicNewsUSA.TabStop = False
        Me.PicNewsUSA.Visible = False
        '
        'PicStoresUSA
        '
        Me.PicStoresUSA.BackColor = System.Drawing.Color.Transparent
        Me.PicStoresUSA.ContextMenuStrip = Me.ContextStoresUSA
        Me.PicStoresUSA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStoresUSA.Image = My.Resources.Resources.store32
        Me.PicStoresUSA.Location = New System.Drawing.Point(109, 510)
        Me.PicStoresUSA.Margin = New System.Windows.Forms.Padding(0)
        Me.PicStoresUSA.Name = "PicStoresUSA"
        Me.PicStoresUSA.Size = New System.Drawing.Size(32, 32)
        Me.PicStoresUSA.TabIndex = 634
        Me.PicStoresUSA.TabStop = False
        Me.PicStoresUSA.Visible = False
        '
        'TextBox
        '
        Me.TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox.Location = New System.Drawing.Point(29, 94)
        Me.TextBox.Name = "TextBox"
        Me.TextBox.Size = New System.Drawing.Size(170, 26)
        Me.TextBox.TabIndex = 0
        '
        'btnGoogle
        '
        Me.btnGoogle.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnGoogle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGoogle.FlatAppearance.BorderSize = 0
        Me.btnGoogle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGoogle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGoogle.ForeColor = System.Drawing.Color.White
        Me.btnGoogle.Location = New System.Drawing.Point(207, 93)
        Me.btnGoogle.Name = "btnGoogle"
        Me.btnGoogle.Size = New System.Drawing.Size(56, 28)
        Me.btnGoogle.TabIndex = 635
        Me.btnGoogle.TabStop = False
        Me.btnGoogle.Text = "Google"
        Me.btnGoogle.UseVisualStyleBackColor = False
        '
        'btnYouTube
        '
        Me.btnYouTube.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnYouTube.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnYouTube.FlatAppearance.BorderSize = 0
        Me.btnYouTube.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYouTube.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYouTube.ForeColor = System.Drawing.Color.White
        Me.btnYouTube.Location = New System.Drawing.Point(267, 93)
        Me.btnYouTube.Name = "btnYouTube"
        Me.btnYouTube.Size = New System.Drawing.Size(56, 28)
        Me.btnYouTube.TabIndex = 636
        Me.btnYouTube.TabStop = False
        Me.btnYouTube.Text = "YouTube"
        Me.btnYouTube.UseVisualStyleBackColor = False
        '
        'btnBing
        '
        Me.btnBing.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnBing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBing.FlatAppearance.BorderSize = 0
        Me.btnBing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBing.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBing.ForeColor = System.Drawing.Color.White
        Me.btnBing.Location = New System.Drawing.Point(327, 93)
        Me.btnBing.Name = "btnBing"
        Me.btnBing.Size = New System.Drawing.Size(56, 28)
        Me.btnBing.TabIndex = 637
        Me.btnBing.TabStop = False
        Me.btnBing.Text = "Bing"
        Me.btnBing.UseVisualStyleBackColor = False
        '
        'btnWiki
        '
        Me.btnWiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnWiki.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWiki.FlatAppearance.BorderSize = 0
        Me.btnWiki.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWiki.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWiki.ForeColor = System.Drawing.Color.White
        Me.btnWiki.Location = New System.Drawing.Point(387, 93)
        Me.btnWiki.Name = "btnWiki"
        Me.btnWiki.Size = New System.Drawing.Size(56, 28)
        Me.btnWiki.TabIndex = 638
        Me.btnWiki.TabStop = False
        Me.btnWiki.Text = "Wiki"
        Me.btnWiki.UseVisualStyleBackColor = False
        '
        'btnYahoo
        '
        Me.btnYahoo.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnYahoo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnYahoo.FlatAppearance.BorderSize = 0
        Me.btnYahoo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYahoo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYahoo.ForeColor = System.Drawing.Color.White
        Me.btnYahoo.Location = New System.Drawing.Point(447, 93)
        Me.btnYahoo.Name = "btnYahoo"
        Me.btnYahoo.Size = New System.Drawing.Size(56, 28)
        Me.btnYahoo.TabIndex = 639
        Me.btnYahoo.TabStop = False
        Me.btnYahoo.Text = "Yahoo"
        Me.btnYahoo.UseVisualStyleBackColor = False
        '
        'PicTopBar
        '
        Me.PicTopBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.PicTopBar.Location = New System.Drawing.Point(0, 0)
        Me.PicTopBar.Margin = New System.Windows.Forms.Padding(0)
        Me.PicTopBar.Name = "PicTopBar"
        Me.PicTopBar.Size = New System.Drawing.Size(647, 64)
        Me.PicTopBar.TabIndex = 640
        Me.PicTopBar.TabStop = False
        '
        'picMyPC
        '
        Me.picMyPC.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.picMyPC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMyPC.Image = My.Resources.Resources.computer
        Me.picMyPC.Location = New System.Drawing.Point(135, 13)
        Me.picMyPC.Margin = New System.Windows.Forms.Padding(0)
        Me.picMyPC.Name = "picMyPC"
        Me.picMyPC.Size = New System.Drawing.Size(32, 32)
        Me.picMyPC.TabIndex = 641
        Me.picMyPC.TabStop = False
        '
        'picYTDownloader
        '
        Me.picYTDownloader.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.picYTDownloader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picYTDownloader.Image = My.Resources.Resources.ytd32
        Me.picYTDownloader.Location = New System.Drawing.Point(177, 13)
        Me.picYTDownloader.Margin = New System.Windows.Forms.Padding(0)
        Me.picYTDownloader.Name = "picYTDownloader"
        Me.picYTDownloader.Size = New System.Drawing.Size(32, 32)
        Me.picYTDownloader.TabIndex = 642
        Me.picYTDownloader.TabStop = False
        '
        'PicMyNotes
        '
        Me.PicMyNotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.PicMyNotes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMyNotes.Image = My.Resources.Resources.NotesIcon32
        Me.PicMyNotes.Location = New System.Drawing.Point(338, 13)
        Me.PicMyNotes.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMyNotes.Name = "PicMyNotes"
        Me.PicMyNotes.Size = New System.Drawing.Size(32, 32)
        Me.PicMyNotes.TabIndex = 643
        Me.PicMyNotes.TabStop = False
        '
        'PicSpeaker
        '
        Me.PicSpeaker.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.PicSpeaker.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSpeaker.Image = My.Resources.Resources.speakerr656678
        Me.PicSpeaker.Location = New System.Drawing.Point(391, 13)
        Me.PicSpeaker.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSpeaker.Name = "PicSpeaker"
        Me.PicSpeaker.Size = New System.Drawing.Size(32, 32)
        Me.PicSpeaker.TabIndex = 644
        Me.PicSpeaker.TabStop = False
        '
        'PicMic
        '
        Me.PicMic.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.PicMic.ContextMenuStrip = Me.ContextSpeech
        Me.PicMic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMic.Image = My.Resources.Resources.mic
        Me.PicMic.Location = New System.Drawing.Point(449, 13)
        Me.PicMic.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMic.Name = "PicMic"
        Me.PicMic.Size = New System.Drawing.Size(32, 32)
        Me.PicMic.TabIndex = 645
        Me.PicMic.TabStop = False
        '
        'PicToolsThings
        '
        Me.PicToolsThings.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.PicToolsThings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicToolsThings.Image = My.Resources.Resources.TaskManager
        Me.PicToolsThings.Location = New System.Drawing.Point(578, 13)
        Me.PicToolsThings.Margin = New System.Windows.Forms.Padding(0)
        Me.PicToolsThings.Name = "PicToolsThings"
        Me.PicToolsThings.Size = New System.Drawing.Size(32, 32)
        Me.PicToolsThings.TabIndex = 646
        Me.PicToolsThings.TabStop = False
        '
        'PicMailBox
        '
        Me.PicMailBox.BackColor = System.Drawing.Color.Transparent
        Me.PicMailBox.ContextMenuStrip = Me.ContextMenuMyMail
        Me.PicMailBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicMailBox.Image = My.Resources.Resources.mailBox656678
        Me.PicMailBox.Location = New System.Drawing.Point(445, 228)
        Me.PicMailBox.Margin = New System.Windows.Forms.Padding(0)
        Me.PicMailBox.Name = "PicMailBox"
        Me.PicMailBox.Size = New System.Drawing.Size(32, 32)
        Me.PicMailBox.TabIndex = 647
        Me.PicMailBox.TabStop = False
        '
        'PicEarthRotate
        '
        Me.PicEarthRotate.BackColor = System.Drawing.Color.Transparent
        Me.PicEarthRotate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEarthRotate.Image = My.Resources.Resources.earth322
        Me.PicEarthRotate.Location = New System.Drawing.Point(533, 150)
        Me.PicEarthRotate.Margin = New System.Windows.Forms.Padding(0)
        Me.PicEarthRotate.Name = "PicEarthRotate"
        Me.PicEarthRotate.Size = New System.Drawing.Size(64, 64)
        Me.PicEarthRotate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEarthRotate.TabIndex = 648
        Me.PicEarthRotate.TabStop = False
        '
        'PicEarth
        '
        Me.PicEarth.BackColor = System.Drawing.Color.Transparent
        Me.PicEarth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEarth.Image = My.Resources.Resources.earth321
        Me.PicEarth.Location = New System.Drawing.Point(533, 150)
        Me.PicEarth.Margin = New System.Windows.Forms.Padding(0)
        Me.PicEarth.Name = "PicEarth"
        Me.PicEarth.Size = New System.Drawing.Size(64, 64)
        Me.PicEarth.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEarth.TabIndex = 649
        Me.PicEarth.TabStop = False
        '
        'PicOpen1BR
        '
        Me.PicOpen1BR.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen1BR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen1BR.Location = New System.Drawing.Point(429, 798)
        Me.PicOpen1BR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen1BR.Name = "PicOpen1BR"
        Me.PicOpen1BR.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen1BR.TabIndex = 650
        Me.PicOpen1BR.TabStop = False
        Me.PicOpen1BR.Visible = False
        '
        'PicOpen1CH
        '
        Me.PicOpen1CH.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen1CH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen1CH.Location = New System.Drawing.Point(467, 542)
        Me.PicOpen1CH.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen1CH.Name = "PicOpen1CH"
        Me.PicOpen1CH.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen1CH.TabIndex = 651
        Me.PicOpen1CH.TabStop = False
        Me.PicOpen1CH.Visible = False
        '
        'PicOpen1ES
        '
        Me.PicOpen1ES.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen1ES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen1ES.Location = New System.Drawing.Point(429, 766)
        Me.PicOpen1ES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen1ES.Name = "PicOpen1ES"
        Me.PicOpen1ES.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen1ES.TabIndex = 652
        Me.PicOpen1ES.TabStop = False
        Me.PicOpen1ES.Visible = False
        '
        'PicOpen1FR
        '
        Me.PicOpen1FR.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen1FR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen1FR.Location = New System.Drawing.Point(429, 670)
        Me.PicOpen1FR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen1FR.Name = "PicOpen1FR"
        Me.PicOpen1FR.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen1FR.TabIndex = 653
        Me.PicOpen1FR.TabStop = False
        Me.PicOpen1FR.Visible = False
        '
        'PicOpen1GR
        '
        Me.PicOpen1GR.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen1GR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen1GR.Location = New System.Drawing.Point(429, 638)
        Me.PicOpen1GR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen1GR.Name = "PicOpen1GR"
        Me.PicOpen1GR.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen1GR.TabIndex = 654
        Me.PicOpen1GR.TabStop = False
        Me.PicOpen1GR.Visible = False
        '
        'PicOpen1IN
        '
        Me.PicOpen1IN.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen1IN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen1IN.Location = New System.Drawing.Point(429, 606)
        Me.PicOpen1IN.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen1IN.Name = "PicOpen1IN"
        Me.PicOpen1IN.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen1IN.TabIndex = 655
        Me.PicOpen1IN.TabStop = False
        Me.PicOpen1IN.Visible = False
        '
        'PicOpen1IT
        '
        Me.PicOpen1IT.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen1IT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen1IT.Location = New System.Drawing.Point(429, 702)
        Me.PicOpen1IT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen1IT.Name = "PicOpen1IT"
        Me.PicOpen1IT.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen1IT.TabIndex = 656
        Me.PicOpen1IT.TabStop = False
        Me.PicOpen1IT.Visible = False
        '
        'PicOpen1JP
        '
        Me.PicOpen1JP.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen1JP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen1JP.Location = New System.Drawing.Point(429, 574)
        Me.PicOpen1JP.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen1JP.Name = "PicOpen1JP"
        Me.PicOpen1JP.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen1JP.TabIndex = 657
        Me.PicOpen1JP.TabStop = False
        Me.PicOpen1JP.Visible = False
        '
        'PicOpen1MX
        '
        Me.PicOpen1MX.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen1MX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen1MX.Location = New System.Drawing.Point(429, 829)
        Me.PicOpen1MX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen1MX.Name = "PicOpen1MX"
        Me.PicOpen1MX.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen1MX.TabIndex = 658
        Me.PicOpen1MX.TabStop = False
        Me.PicOpen1MX.Visible = False
        '
        'PicOpen1RU
        '
        Me.PicOpen1RU.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen1RU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen1RU.Location = New System.Drawing.Point(429, 734)
        Me.PicOpen1RU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen1RU.Name = "PicOpen1RU"
        Me.PicOpen1RU.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen1RU.TabIndex = 659
        Me.PicOpen1RU.TabStop = False
        Me.PicOpen1RU.Visible = False
        '
        'PicOpen2BR
        '
        Me.PicOpen2BR.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen2BR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen2BR.Location = New System.Drawing.Point(469, 798)
        Me.PicOpen2BR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen2BR.Name = "PicOpen2BR"
        Me.PicOpen2BR.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen2BR.TabIndex = 660
        Me.PicOpen2BR.TabStop = False
        Me.PicOpen2BR.Visible = False
        '
        'PicOpen2ES
        '
        Me.PicOpen2ES.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen2ES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen2ES.Location = New System.Drawing.Point(469, 766)
        Me.PicOpen2ES.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen2ES.Name = "PicOpen2ES"
        Me.PicOpen2ES.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen2ES.TabIndex = 661
        Me.PicOpen2ES.TabStop = False
        Me.PicOpen2ES.Visible = False
        '
        'PicOpen2FR
        '
        Me.PicOpen2FR.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen2FR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen2FR.Location = New System.Drawing.Point(469, 670)
        Me.PicOpen2FR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen2FR.Name = "PicOpen2FR"
        Me.PicOpen2FR.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen2FR.TabIndex = 662
        Me.PicOpen2FR.TabStop = False
        Me.PicOpen2FR.Visible = False
        '
        'PicOpen2GR
        '
        Me.PicOpen2GR.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen2GR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen2GR.Location = New System.Drawing.Point(469, 638)
        Me.PicOpen2GR.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen2GR.Name = "PicOpen2GR"
        Me.PicOpen2GR.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen2GR.TabIndex = 663
        Me.PicOpen2GR.TabStop = False
        Me.PicOpen2GR.Visible = False
        '
        'PicOpen2IN
        '
        Me.PicOpen2IN.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen2IN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen2IN.Location = New System.Drawing.Point(469, 606)
        Me.PicOpen2IN.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen2IN.Name = "PicOpen2IN"
        Me.PicOpen2IN.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen2IN.TabIndex = 664
        Me.PicOpen2IN.TabStop = False
        Me.PicOpen2IN.Visible = False
        '
        'PicOpen2IT
        '
        Me.PicOpen2IT.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen2IT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen2IT.Location = New System.Drawing.Point(469, 702)
        Me.PicOpen2IT.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen2IT.Name = "PicOpen2IT"
        Me.PicOpen2IT.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen2IT.TabIndex = 665
        Me.PicOpen2IT.TabStop = False
        Me.PicOpen2IT.Visible = False
        '
        'PicOpen2JP
        '
        Me.PicOpen2JP.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen2JP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen2JP.Location = New System.Drawing.Point(469, 574)
        Me.PicOpen2JP.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen2JP.Name = "PicOpen2JP"
        Me.PicOpen2JP.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen2JP.TabIndex = 666
        Me.PicOpen2JP.TabStop = False
        Me.PicOpen2JP.Visible = False
        '
        'PicOpen2MX
        '
        Me.PicOpen2MX.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen2MX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen2MX.Location = New System.Drawing.Point(469, 829)
        Me.PicOpen2MX.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen2MX.Name = "PicOpen2MX"
        Me.PicOpen2MX.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen2MX.TabIndex = 667
        Me.PicOpen2MX.TabStop = False
        Me.PicOpen2MX.Visible = False
        '
        'PicOpen2RU
        '
        Me.PicOpen2RU.BackColor = System.Drawing.Color.Transparent
        Me.PicOpen2RU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicOpen2RU.Location = New System.Drawing.Point(469, 734)
        Me.PicOpen2RU.Margin = New System.Windows.Forms.Padding(0)
        Me.PicOpen2RU.Name = "PicOpen2RU"
        Me.PicOpen2RU.Size = New System.Drawing.Size(32, 32)
        Me.PicOpen2RU.TabIndex = 668
        Me.PicOpen2RU.TabStop = False
        Me.PicOpen2RU.Visible = False
        '
        'Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(647, 308)
        Me.Controls.Add(Me.PicBanksUSA)
        Me.Controls.Add(Me.PicNewsUSA)
        Me.Controls.Add(Me.PicStoresUSA)
        Me.Controls.Add(Me.TextBox)
        Me.Controls.Add(Me.btnGoogle)
        Me.Controls.Add(Me.btnYouTube)
        Me.Controls.Add(Me.btnBing)
        Me.Controls.Add(Me.btnWiki)
        Me.Controls.Add(Me.btnYahoo)
        Me.Controls.Add(Me.picMyPC)
        Me.Controls.Add(Me.picYTDownloader)
        Me.Controls.Add(Me.PicMyNotes)
        Me.Controls.Add(Me.PicSpeaker)
        Me.Controls.Add(Me.PicMic)
        Me.Controls.Add(Me.PicToolsThings)
        Me.Controls.Add(Me.PicMailBox)
        Me.Controls.Add(Me.PicEarthRotate)
        Me.Controls.Add(Me.PicEarth)
        Me.Controls.Add(Me.PicOpen1BR)
        Me.Controls.Add(Me.PicOpen1CH)
        Me.Controls.Add(Me.PicOpen1ES)
        Me.Controls.Add(Me.PicOpen1FR)
        Me.Controls.Add(Me.PicOpen1GR)
        Me.Controls.Add(Me.PicOpen1IN)
        Me.Controls.Add(Me.PicOpen1IT)
        Me.Controls.Add(Me.PicOpen1JP)
        Me.Controls.Add(Me.PicOpen1MX)
        Me.Controls.Add(Me.PicOpen1RU)
        Me.Controls.Add(Me.PicOpen2BR)
        Me.Controls.Add(Me.PicOpen2ES)
        Me.Controls.Add(Me.PicOpen2FR)
        Me.Controls.Add(Me.PicOpen2GR)
        Me.Controls.Add(Me.PicOpen2IN)
        Me.Controls.Add(Me.PicOpen2IT)
        Me.Controls.Add(Me.PicOpen2JP)
        Me.Controls.Add(Me.PicOpen2MX)
        Me.Controls.Add(Me.PicOpen2RU)
        Me.Controls.Add(Me.PicZillow)
        Me.Controls.Add(Me.PicspriCamKids)
        Me.Controls.Add(Me.Picbas)
        Me.Controls.Add(Me.Picantarcticanimation)
        Me.Controls.Add(Me.Piccoolantarctica)
        Me.Controls.Add(Me.Picsouthpole)
        Me.Controls.Add(Me.Picphotolibrary)
        Me.Controls.Add(Me.Picarmadaproject)
        Me.Controls.Add(Me.Picclassroomantarctica)
        Me.Controls.Add(Me.Picmartingrund)
        Me.Controls.Add(Me.Picbpcrc)
        Me.Controls.Add(Me.Picantarcticawebcams)
        Me.Controls.Add(Me.Picdiscoveringantarctica)
        Me.Controls.Add(Me.PicVanguardngrNG)
        Me.Controls.Add(Me.PicGoogleNG)
        Me.Controls.Add(Me.PicBloggerNG)
        Me.Controls.Add(Me.PicKongaNG)
        Me.Controls.Add(Me.PicPunchngNG)
        Me.Controls.Add(Me.PicNairaland)
        Me.Controls.Add(Me.PicGoalNG)
        Me.Controls.Add(Me.PicJumiaNG)
        Me.Controls.Add(Me.PicNaijNG)
        Me.Controls.Add(Me.PicGtbankNG)
        Me.Controls.Add(Me.PicBlogspotNG)
        Me.Controls.Add(Me.PicLindaikejisblogNG)
        Me.Controls.Add(Me.PicGoogleHK)
        Me.Controls.Add(Me.PicTelegraaf)
        Me.Controls.Add(Me.PicGoogleNL)
        Me.Controls.Add(Me.PicAd)
        Me.Controls.Add(Me.PicMarktplaats)
        Me.Controls.Add(Me.PicRabobank)
        Me.Controls.Add(Me.PicNu)
        Me.Controls.Add(Me.PicBol)
        Me.Controls.Add(Me.PicIng)
        Me.Controls.Add(Me.PicOffice)
        Me.Controls.Add(Me.PicDiply)
        Me.Controls.Add(Me.PicAbnamro)
        Me.Controls.Add(Me.PicNos)
        Me.Controls.Add(Me.PicBBCuk)
        Me.Controls.Add(Me.PicBt)
        Me.Controls.Add(Me.PicDailyMail)
        Me.Controls.Add(Me.PicRightMove)
        Me.Controls.Add(Me.PicGuardian)
        Me.Controls.Add(Me.PicSportBible)
        Me.Controls.Add(Me.PicGovUK)
        Me.Controls.Add(Me.PicGoogleUK)
        Me.Controls.Add(Me.PicEbayUK)
        Me.Controls.Add(Me.PicAmazonUK)
        Me.Controls.Add(Me.PicDiplyUK)
        Me.Controls.Add(Me.PicLADbibleUK)
        Me.Controls.Add(Me.PicWeatherUS)
        Me.Controls.Add(Me.PicGoogleCa)
        Me.Controls.Add(Me.PicEbayCA)
        Me.Controls.Add(Me.PicAmazonCA)
        Me.Controls.Add(Me.PicEbayAU)
        Me.Controls.Add(Me.PicGoogleAU)
        Me.Controls.Add(Me.PicCBCca)
        Me.Controls.Add(Me.PicKijijiCA)
        Me.Controls.Add(Me.PicWeatherNetCA)
        Me.Controls.Add(Me.PicCraigsListCA)
        Me.Controls.Add(Me.PicGfycatCA)
        Me.Controls.Add(Me.PicTDca)
        Me.Controls.Add(Me.PicDiplyCA)
        Me.Controls.Add(Me.PicBestBuyCA)
        Me.Controls.Add(Me.PicRoyalBankCA)
        Me.Controls.Add(Me.PicIMDbUS)
        Me.Controls.Add(Me.PicPayPalUS)
        Me.Controls.Add(Me.PicCraigsListUS)
        Me.Controls.Add(Me.PicgoUS)
        Me.Controls.Add(Me.PicTumblrUS)
        Me.Controls.Add(Me.PicESPNgoUS)
        Me.Controls.Add(Me.PicImgurUS)
        Me.Controls.Add(Me.PicBOMau)
        Me.Controls.Add(Me.PicNewsAU)
        Me.Controls.Add(Me.PicLADbibleAU)
        Me.Controls.Add(Me.PicSeekAU)
        Me.Controls.Add(Me.PicCommBankAU)
        Me.Controls.Add(Me.PicGumtreeAU)
        Me.Controls.Add(Me.PicSMHau)
        Me.Controls.Add(Me.PicDiplyAU)
        Me.Controls.Add(Me.PicABCau)
        Me.Controls.Add(Me.PicRealEstateAU)
        Me.Controls.Add(Me.PicInstagram)
        Me.Controls.Add(Me.PicUnamMX)
        Me.Controls.Add(Me.PicEluniversalMX)
        Me.Controls.Add(Me.PicAmazonMX)
        Me.Controls.Add(Me.PicMercadolibreMX)
        Me.Controls.Add(Me.PicSegundamanoMX)
        Me.Controls.Add(Me.PicReimageplusMX)
        Me.Controls.Add(Me.PicDebateMX)
        Me.Controls.Add(Me.PicLinioMX)
        Me.Controls.Add(Me.PicGoogleMX)
        Me.Controls.Add(Me.PicSopitasMX)
        Me.Controls.Add(Me.PicReddit)
        Me.Controls.Add(Me.PicNetflix)
        Me.Controls.Add(Me.PicGoogleBR)
        Me.Controls.Add(Me.PicOlxBR)
        Me.Controls.Add(Me.PicReclameaquiBR)
        Me.Controls.Add(Me.PicUolBR)
        Me.Controls.Add(Me.PicCaixaBR)
        Me.Controls.Add(Me.PicFatosdesconhecidosBR)
        Me.Controls.Add(Me.PicAmericanasBR)
        Me.Controls.Add(Me.PicMercadolivreBR)
        Me.Controls.Add(Me.PicAbrilBR)
        Me.Controls.Add(Me.PicGloboBR)
        Me.Controls.Add(Me.PicMarcaES)
        Me.Controls.Add(Me.PicMilanunciosES)
        Me.Controls.Add(Me.PicElCorteInglesES)
        Me.Controls.Add(Me.PicGoogleES)
        Me.Controls.Add(Me.PicElmundoES)
        Me.Controls.Add(Me.PicElpaisES)
        Me.Controls.Add(Me.PicAsES)
        Me.Controls.Add(Me.PicEbayES)
        Me.Controls.Add(Me.PicAmazonES)
        Me.Controls.Add(Me.PicAbcES)
        Me.Controls.Add(Me.PicVkR)
        Me.Controls.Add(Me.PicYandexR)
        Me.Controls.Add(Me.PicSberbankR)
        Me.Controls.Add(Me.PicRamblerR)
        Me.Controls.Add(Me.PicMailR)
        Me.Controls.Add(Me.PicOkR)
        Me.Controls.Add(Me.PicGoogleR)
        Me.Controls.Add(Me.PicLivejournalR)
        Me.Controls.Add(Me.PicAvitoR)
        Me.Controls.Add(Me.PicAliexpressR)
        Me.Controls.Add(Me.PicUnicreditIT)
        Me.Controls.Add(Me.PicSubitoIT)
        Me.Controls.Add(Me.PicRepubblicaIT)
        Me.Controls.Add(Me.PicPosteIT)
        Me.Controls.Add(Me.PicGoogleIT)
        Me.Controls.Add(Me.PicLiberoIT)
        Me.Controls.Add(Me.PicEbayIT)
        Me.Controls.Add(Me.PicGazzettaIT)
        Me.Controls.Add(Me.PicCorriereIT)
        Me.Controls.Add(Me.PicAmazonIT)
        Me.Controls.Add(Me.PicCreditAgricoleFR)
        Me.Controls.Add(Me.PicSfrFR)
        Me.Controls.Add(Me.PicOrangeFR)
        Me.Controls.Add(Me.PicLebonCoinFR)
        Me.Controls.Add(Me.PicGoogleFR)
        Me.Controls.Add(Me.PicFreeFR)
        Me.Controls.Add(Me.PicEbayFR)
        Me.Controls.Add(Me.PicCdiscountFR)
        Me.Controls.Add(Me.PicBuzzFilFR)
        Me.Controls.Add(Me.PicAmazonFR)
        Me.Controls.Add(Me.PicWebGer)
        Me.Controls.Add(Me.PicTonlineGer)
        Me.Controls.Add(Me.PicSpiegelGer)
        Me.Controls.Add(Me.PicMobileGer)
        Me.Controls.Add(Me.PicGmxGer)
        Me.Controls.Add(Me.PicEbayGer)
        Me.Controls.Add(Me.PicChipGer)
        Me.Controls.Add(Me.PicBildGer)
        Me.Controls.Add(Me.PicAmazonGer)
        Me.Controls.Add(Me.PicGoogleGer)
        Me.Controls.Add(Me.PicYahooJapan)
        Me.Controls.Add(Me.PicRakutenJ)
        Me.Controls.Add(Me.PicLiveDoorJ)
        Me.Controls.Add(Me.PicKakakuJ)
        Me.Controls.Add(Me.PicNicovideoJ)
        Me.Controls.Add(Me.PicGoogleJ)
        Me.Controls.Add(Me.PicFC2j)
        Me.Controls.Add(Me.PicDMMj)
        Me.Controls.Add(Me.PicAmebloJ)
        Me.Controls.Add(Me.PicAmazonJap)
        Me.Controls.Add(Me.PicSnapDeal)
        Me.Controls.Add(Me.PicIndiaTimes)
        Me.Controls.Add(Me.PichdfcBank)
        Me.Controls.Add(Me.PicIciciBankIN)
        Me.Controls.Add(Me.PicGoogleIN)
        Me.Controls.Add(Me.PicpayTM)
        Me.Controls.Add(Me.PicOnlineSBI)
        Me.Controls.Add(Me.PicAmazonIN)
        Me.Controls.Add(Me.PicStackOverflowIN)
        Me.Controls.Add(Me.picFlipKart)
        Me.Controls.Add(Me.picGmwCH)
        Me.Controls.Add(Me.picSohuCH)
        Me.Controls.Add(Me.pic360CH)
        Me.Controls.Add(Me.picTmallCH)
        Me.Controls.Add(Me.picHaoSouCH)
        Me.Controls.Add(Me.picSina)
        Me.Controls.Add(Me.picWeiboCH)
        Me.Controls.Add(Me.picQQ)
        Me.Controls.Add(Me.picBaidu)
        Me.Controls.Add(Me.picMicrosoft)
        Me.Controls.Add(Me.picMSN)
        Me.Controls.Add(Me.picPinterest)
        Me.Controls.Add(Me.picEbay)
        Me.Controls.Add(Me.picAsk)
        Me.Controls.Add(Me.picLinkedIn)
        Me.Controls.Add(Me.picAmazon)
        Me.Controls.Add(Me.picFaceBook)
        Me.Controls.Add(Me.picTwitter)
        Me.Controls.Add(Me.picTaoBao)
        Me.Controls.Add(Me.lblCountry)
        Me.Controls.Add(Me.btnHide2)
        Me.Controls.Add(Me.btnDesktop)
        Me.Controls.Add(Me.lblBottom)
        Me.Controls.Add(Me.lblCustom1)
        Me.Controls.Add(Me.lblCustom2)
        Me.Controls.Add(Me.lblCustom3)
        Me.Controls.Add(Me.lblCustom4)
        Me.Controls.Add(Me.lblCustom5)
        Me.Controls.Add(Me.lblCustom10)
        Me.Controls.Add(Me.lblCustom9)
        Me.Controls.Add(Me.lblCustom8)
        Me.Controls.Add(Me.lblCustom7)
        Me.Controls.Add(Me.lblCustom6)
        Me.Controls.Add(Me.lblDetected)
        Me.Controls.Add(Me.lblQuietSpeaking)
        Me.Controls.Add(Me.lblQuietMusic)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblBlueBar)
        Me.Controls.Add(Me.lblCatSeparatorUSA)
        Me.Controls.Add(Me.lblMyPC)
        Me.Controls.Add(Me.lblDownloaders)
        Me.Controls.Add(Me.lblMyNotes)
        Me.Controls.Add(Me.lblREad2Me)
        Me.Controls.Add(Me.lblSpeech)
        Me.Controls.Add(Me.lblMyTools)
        Me.Controls.Add(Me.lblMyMail)
        Me.Controls.Add(Me.PicTopBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Go World"
        Me.TopMost = True
        CType(Me.PicZillow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicspriCamKids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picbas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picantarcticanimation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Piccoolantarctica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picsouthpole, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picphotolibrary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picarmadaproject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picclassroomantarctica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picmartingrund, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picbpcrc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picantarcticawebcams, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picdiscoveringantarctica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicVanguardngrNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBloggerNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKongaNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPunchngNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNairaland, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoalNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicJumiaNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNaijNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGtbankNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBlogspotNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLindaikejisblogNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleHK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTelegraaf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleNL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMarktplaats, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRabobank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicIng, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOffice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDiply, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbnamro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBBCuk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDailyMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRightMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGuardian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSportBible, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGovUK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleUK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEbayUK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmazonUK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDiplyUK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLADbibleUK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWeatherUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleCa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEbayCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmazonCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEbayAU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleAU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCBCca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKijijiCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWeatherNetCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCraigsListCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGfycatCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTDca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDiplyCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBestBuyCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRoyalBankCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicIMDbUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPayPalUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCraigsListUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicgoUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTumblrUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicESPNgoUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicImgurUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBOMau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNewsAU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLADbibleAU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSeekAU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCommBankAU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGumtreeAU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSMHau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDiplyAU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicABCau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRealEstateAU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicInstagram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicUnamMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEluniversalMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmazonMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMercadolibreMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSegundamanoMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicReimageplusMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDebateMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLinioMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSopitasMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicReddit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNetflix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOlxBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicReclameaquiBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicUolBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCaixaBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFatosdesconhecidosBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmericanasBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMercadolivreBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbrilBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGloboBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMarcaES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMilanunciosES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicElCorteInglesES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicElmundoES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicElpaisES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAsES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEbayES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmazonES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbcES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicVkR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicYandexR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSberbankR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRamblerR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMailR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOkR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLivejournalR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAvitoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAliexpressR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicUnicreditIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSubitoIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRepubblicaIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPosteIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLiberoIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEbayIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGazzettaIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCorriereIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmazonIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCreditAgricoleFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSfrFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOrangeFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLebonCoinFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFreeFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEbayFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicCdiscountFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBuzzFilFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmazonFR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWebGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTonlineGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSpiegelGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMobileGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGmxGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEbayGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicChipGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBildGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmazonGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleGer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicYahooJapan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRakutenJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLiveDoorJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicKakakuJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNicovideoJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFC2j, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDMMj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmebloJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmazonJap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSnapDeal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicIndiaTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PichdfcBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicIciciBankIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGoogleIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicpayTM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOnlineSBI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAmazonIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStackOverflowIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFlipKart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGmwCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSohuCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic360CH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTmallCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHaoSouCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWeiboCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBaidu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMicrosoft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMSN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPinterest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEbay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAsk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLinkedIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAmazon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFaceBook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTwitter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTaoBao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBanksUSA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNewsUSA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStoresUSA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMyPC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYTDownloader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMyNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSpeaker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicToolsThings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMailBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEarthRotate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEarth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen1BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen1CH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen1ES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen1FR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen1GR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen1IN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen1IT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen1JP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen1MX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen1RU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen2BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen2ES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen2FR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen2GR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen2IN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen2IT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen2JP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen2MX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOpen2RU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextYTD.ResumeLayout(False)
        Me.ContextBanksUSA.ResumeLayout(False)
        Me.ContextNewsUSA.ResumeLayout(False)
        Me.ContextStoresUSA.ResumeLayout(False)
        Me.ContextSpeech.ResumeLayout(False)
        Me.ContextCustomWeb1.ResumeLayout(False)
        Me.ContextCustomWeb2.ResumeLayout(False)
        Me.ContextCountries.ResumeLayout(False)
        Me.ContextRight.ResumeLayout(False)
        Me.ContextNotify.ResumeLayout(False)
        Me.ContextCustomWeb3.ResumeLayout(False)
        Me.ContextCustomWeb4.ResumeLayout(False)
        Me.ContextCustomWeb5.ResumeLayout(False)
        Me.ContextCustomWeb10.ResumeLayout(False)
        Me.ContextCustomWeb9.ResumeLayout(False)
        Me.ContextCustomWeb8.ResumeLayout(False)
        Me.ContextCustomWeb7.ResumeLayout(False)
        Me.ContextCustomWeb6.ResumeLayout(False)
        Me.ContextMenuMyMail.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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

    Friend WithEvents PicABCau As System.Windows.Forms.PictureBox
    Friend WithEvents PicBOMau As System.Windows.Forms.PictureBox
    Friend WithEvents PicCommBankAU As System.Windows.Forms.PictureBox
    Friend WithEvents PicDiplyAU As System.Windows.Forms.PictureBox
    Friend WithEvents PicGumtreeAU As System.Windows.Forms.PictureBox
    Friend WithEvents PicLADbibleAU As System.Windows.Forms.PictureBox
    Friend WithEvents PicNewsAU As System.Windows.Forms.PictureBox
    Friend WithEvents PicRealEstateAU As System.Windows.Forms.PictureBox
    Friend WithEvents PicSeekAU As System.Windows.Forms.PictureBox
    Friend WithEvents PicSMHau As System.Windows.Forms.PictureBox
    Friend WithEvents PicAbrilBR As System.Windows.Forms.PictureBox
    Friend WithEvents PicAmericanasBR As System.Windows.Forms.PictureBox
    Friend WithEvents PicCaixaBR As System.Windows.Forms.PictureBox
    Friend WithEvents PicFatosdesconhecidosBR As System.Windows.Forms.PictureBox
    Friend WithEvents PicGloboBR As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleBR As System.Windows.Forms.PictureBox
    Friend WithEvents PicMercadolivreBR As System.Windows.Forms.PictureBox
    Friend WithEvents PicOlxBR As System.Windows.Forms.PictureBox
    Friend WithEvents PicReclameaquiBR As System.Windows.Forms.PictureBox
    Friend WithEvents PicUolBR As System.Windows.Forms.PictureBox
    Friend WithEvents PicAmazonMX As System.Windows.Forms.PictureBox
    Friend WithEvents PicDebateMX As System.Windows.Forms.PictureBox
    Friend WithEvents PicEluniversalMX As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleMX As System.Windows.Forms.PictureBox
    Friend WithEvents PicLinioMX As System.Windows.Forms.PictureBox
    Friend WithEvents PicMercadolibreMX As System.Windows.Forms.PictureBox
    Friend WithEvents PicReimageplusMX As System.Windows.Forms.PictureBox
    Friend WithEvents PicSegundamanoMX As System.Windows.Forms.PictureBox
    Friend WithEvents PicSopitasMX As System.Windows.Forms.PictureBox
    Friend WithEvents PicUnamMX As System.Windows.Forms.PictureBox
    Friend WithEvents PicInstagram As System.Windows.Forms.PictureBox
    Friend WithEvents PicNetflix As System.Windows.Forms.PictureBox
    Friend WithEvents PicReddit As System.Windows.Forms.PictureBox
    Friend WithEvents PicEarth As System.Windows.Forms.PictureBox
    Friend WithEvents PicEarthRotate As System.Windows.Forms.PictureBox
End Class
