Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMyPC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblQuietMusic As System.Windows.Forms.Label
    Friend WithEvents PicTelegraaf As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleNL As System.Windows.Forms.PictureBox
    Friend WithEvents PicAd As System.Windows.Forms.PictureBox
    Friend WithEvents PicMarktplaats As System.Windows.Forms.PictureBox
    Friend WithEvents PicRabobank As System.Windows.Forms.PictureBox
    Friend WithEvents PicNu As System.Windows.Forms.PictureBox
    Friend WithEvents PicBol As System.Windows.Forms.PictureBox
    Friend WithEvents PicIng As System.Windows.Forms.PictureBox
    Friend WithEvents PicOffice As System.Windows.Forms.PictureBox
    Friend WithEvents PicDiply As System.Windows.Forms.PictureBox
    Friend WithEvents PicAbnamro As System.Windows.Forms.PictureBox
    Friend WithEvents PicNos As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripGoWorld As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents PicOpen1CH As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen1JP As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleHK As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen2JP As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen2IN As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen1IN As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen2GR As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen1GR As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen2FR As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen1FR As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen2IT As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen1IT As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen2RU As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen1RU As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen2ES As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen1ES As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen2BR As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen1BR As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen2MX As System.Windows.Forms.PictureBox
    Friend WithEvents PicOpen1MX As System.Windows.Forms.PictureBox
    Friend WithEvents PicMailBox As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuMyMail As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MyMailCustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMyMailURL As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMailSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator44 As System.Windows.Forms.ToolStripSeparator
End Class
