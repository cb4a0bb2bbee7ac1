Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuCustom6Notes As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom6Save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom6Remove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnWiki As System.Windows.Forms.Button
    Friend WithEvents btnBing As System.Windows.Forms.Button
    Friend WithEvents btnYahoo As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator41 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PicIMDbUS As System.Windows.Forms.PictureBox
    Friend WithEvents PicStoresUSA As System.Windows.Forms.PictureBox
    Friend WithEvents PicPayPalUS As System.Windows.Forms.PictureBox
    Friend WithEvents PicCraigsListUS As System.Windows.Forms.PictureBox
    Friend WithEvents PicgoUS As System.Windows.Forms.PictureBox
    Friend WithEvents PicTumblrUS As System.Windows.Forms.PictureBox
    Friend WithEvents PicESPNgoUS As System.Windows.Forms.PictureBox
    Friend WithEvents PicImgurUS As System.Windows.Forms.PictureBox
    Friend WithEvents PicCBCca As System.Windows.Forms.PictureBox
    Friend WithEvents PicKijijiCA As System.Windows.Forms.PictureBox
    Friend WithEvents PicWeatherNetCA As System.Windows.Forms.PictureBox
    Friend WithEvents PicCraigsListCA As System.Windows.Forms.PictureBox
    Friend WithEvents PicGfycatCA As System.Windows.Forms.PictureBox
    Friend WithEvents PicTDca As System.Windows.Forms.PictureBox
    Friend WithEvents PicDiplyCA As System.Windows.Forms.PictureBox
    Friend WithEvents PicBestBuyCA As System.Windows.Forms.PictureBox
    Friend WithEvents PicRoyalBankCA As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleAU As System.Windows.Forms.PictureBox
    Friend WithEvents PicEbayAU As System.Windows.Forms.PictureBox
    Friend WithEvents PicAmazonCA As System.Windows.Forms.PictureBox
    Friend WithEvents PicEbayCA As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleCa As System.Windows.Forms.PictureBox
    Friend WithEvents PicNewsUSA As System.Windows.Forms.PictureBox
    Friend WithEvents PicWeatherUS As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleUK As System.Windows.Forms.PictureBox
    Friend WithEvents PicEbayUK As System.Windows.Forms.PictureBox
    Friend WithEvents PicAmazonUK As System.Windows.Forms.PictureBox
    Friend WithEvents PicDiplyUK As System.Windows.Forms.PictureBox
    Friend WithEvents PicLADbibleUK As System.Windows.Forms.PictureBox
    Friend WithEvents PicGovUK As System.Windows.Forms.PictureBox
    Friend WithEvents PicSportBible As System.Windows.Forms.PictureBox
    Friend WithEvents PicGuardian As System.Windows.Forms.PictureBox
    Friend WithEvents PicRightMove As System.Windows.Forms.PictureBox
    Friend WithEvents PicDailyMail As System.Windows.Forms.PictureBox
    Friend WithEvents PicBt As System.Windows.Forms.PictureBox
    Friend WithEvents PicBBCuk As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMoreCommands As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripReadToMe As System.Windows.Forms.ToolStripMenuItem

End Class
