Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox As System.Windows.Forms.TextBox
    Friend WithEvents picYTDownloader As System.Windows.Forms.PictureBox
    Friend WithEvents ContextYTD As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuFreeYouTubeDownloader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuYTDVideoDownloader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuUmmyVideoDownloader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFLVdownloader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHelpDownloaders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetFreeYouTubeDownloader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetYTDVideoDownloader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetUmmyVideoDownloader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetFLVDownloaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picTwitter As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents picFaceBook As System.Windows.Forms.PictureBox
    Friend WithEvents picMyPC As System.Windows.Forms.PictureBox
    Friend WithEvents picAmazon As System.Windows.Forms.PictureBox
    Friend WithEvents lblBottom As System.Windows.Forms.Label
    Friend WithEvents btnHide2 As System.Windows.Forms.Button
    Friend WithEvents picLinkedIn As System.Windows.Forms.PictureBox
    Friend WithEvents picAsk As System.Windows.Forms.PictureBox
    Friend WithEvents picEbay As System.Windows.Forms.PictureBox
    Friend WithEvents picPinterest As System.Windows.Forms.PictureBox
    Friend WithEvents btnDesktop As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ContextNotify As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowGOwindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextExitProgram As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnGoogle As System.Windows.Forms.Button
    Friend WithEvents btnYouTube As System.Windows.Forms.Button
    Friend WithEvents picMSN As System.Windows.Forms.PictureBox
    Friend WithEvents picMicrosoft As System.Windows.Forms.PictureBox
    Friend WithEvents picBaidu As System.Windows.Forms.PictureBox
    Friend WithEvents picQQ As System.Windows.Forms.PictureBox
    Friend WithEvents picWeiboCH As System.Windows.Forms.PictureBox
    Friend WithEvents picSina As System.Windows.Forms.PictureBox
    Friend WithEvents picHaoSouCH As System.Windows.Forms.PictureBox
    Friend WithEvents picTmallCH As System.Windows.Forms.PictureBox
    Friend WithEvents picTaoBao As System.Windows.Forms.PictureBox
    Friend WithEvents pic360CH As System.Windows.Forms.PictureBox
    Friend WithEvents picSohuCH As System.Windows.Forms.PictureBox
    Friend WithEvents picGmwCH As System.Windows.Forms.PictureBox

End Class
