Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents PicFreeFR As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleFR As System.Windows.Forms.PictureBox
    Friend WithEvents PicLebonCoinFR As System.Windows.Forms.PictureBox
    Friend WithEvents PicOrangeFR As System.Windows.Forms.PictureBox
    Friend WithEvents PicSfrFR As System.Windows.Forms.PictureBox
    Friend WithEvents PicCreditAgricoleFR As System.Windows.Forms.PictureBox
    Friend WithEvents ContextCountries As System.Windows.Forms.ContextMenuStrip

    Friend WithEvents PicUnicreditIT As System.Windows.Forms.PictureBox
    Friend WithEvents PicSubitoIT As System.Windows.Forms.PictureBox
    Friend WithEvents PicRepubblicaIT As System.Windows.Forms.PictureBox
    Friend WithEvents PicPosteIT As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleIT As System.Windows.Forms.PictureBox
    Friend WithEvents PicLiberoIT As System.Windows.Forms.PictureBox
    Friend WithEvents PicEbayIT As System.Windows.Forms.PictureBox
    Friend WithEvents PicGazzettaIT As System.Windows.Forms.PictureBox
    Friend WithEvents PicCorriereIT As System.Windows.Forms.PictureBox
    Friend WithEvents PicAmazonIT As System.Windows.Forms.PictureBox
    Friend WithEvents PicSpeaker As System.Windows.Forms.PictureBox
    Friend WithEvents PicVkR As System.Windows.Forms.PictureBox
    Friend WithEvents PicYandexR As System.Windows.Forms.PictureBox
    Friend WithEvents PicSberbankR As System.Windows.Forms.PictureBox
    Friend WithEvents PicRamblerR As System.Windows.Forms.PictureBox
    Friend WithEvents PicMailR As System.Windows.Forms.PictureBox
    Friend WithEvents PicOkR As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleR As System.Windows.Forms.PictureBox
    Friend WithEvents PicLivejournalR As System.Windows.Forms.PictureBox
    Friend WithEvents PicAvitoR As System.Windows.Forms.PictureBox
    Friend WithEvents PicAliexpressR As System.Windows.Forms.PictureBox
    Friend WithEvents GoWorldSiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator

    Friend WithEvents PicMarcaES As System.Windows.Forms.PictureBox
    Friend WithEvents PicMilanunciosES As System.Windows.Forms.PictureBox
    Friend WithEvents PicElCorteInglesES As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleES As System.Windows.Forms.PictureBox
    Friend WithEvents PicElmundoES As System.Windows.Forms.PictureBox
    Friend WithEvents PicElpaisES As System.Windows.Forms.PictureBox
    Friend WithEvents PicAsES As System.Windows.Forms.PictureBox
    Friend WithEvents PicEbayES As System.Windows.Forms.PictureBox
    Friend WithEvents PicAmazonES As System.Windows.Forms.PictureBox
    Friend WithEvents PicAbcES As System.Windows.Forms.PictureBox
    Friend WithEvents lblCustom1 As System.Windows.Forms.Label
    Friend WithEvents lblCustom2 As System.Windows.Forms.Label
    Friend WithEvents lblCustom3 As System.Windows.Forms.Label
    Friend WithEvents lblCustom4 As System.Windows.Forms.Label
End Class
