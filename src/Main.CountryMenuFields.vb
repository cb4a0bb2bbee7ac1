Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents ties any Handles clause naming these fields to whatever control the field holds;
    ''' assigning a new control moves the handlers to it, and assigning Nothing detaches them.
    ''' Renaming a field means renaming it in every Handles clause too.
    ''' </summary>
    Friend WithEvents ContextMailRemove As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each menu field is typed ToolStripMenuItem, so a Handles clause on it can bind only events
    ''' that type raises, such as Click, and a handler's signature must match that event.
    ''' </summary>
    Friend WithEvents ToolStripTip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextMyNotes As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The order these separators are declared in has no effect on the order they appear in a menu;
    ''' that order comes only from how the items are added to their menu's item list.
    ''' </summary>
    Friend WithEvents ToolStripSeparator47 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator46 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator48 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents contextForBestResults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextBeep As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator49 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents contextSouthAmerica As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextNorthAmerica As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextEurope As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextAustraliaContinent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextAsia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGOchina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripIndia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGOjapan As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This field and contextAntarctica are separate fields, so a handler bound to one never fires
    ''' for the other unless its Handles clause names both.
    ''' </summary>
    Friend WithEvents contextAntarcticaContinent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextAfrica As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGOrussia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripAustralia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGOfrance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGOgermany As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGoGreatBritain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGoNetherlands As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGOspain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGOitaly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGoCanada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMexico As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGOusa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripBrazil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextNigeria As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextAntarctica As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Friend makes these picture boxes reachable from anywhere in the assembly, not just this
    ''' form, so a rename or removal can break callers outside Main.
    ''' </summary>
    Friend WithEvents PicVanguardngrNG As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoogleNG As System.Windows.Forms.PictureBox
    Friend WithEvents PicBloggerNG As System.Windows.Forms.PictureBox
    Friend WithEvents PicKongaNG As System.Windows.Forms.PictureBox
    Friend WithEvents PicPunchngNG As System.Windows.Forms.PictureBox
    Friend WithEvents PicNairaland As System.Windows.Forms.PictureBox
    Friend WithEvents PicGoalNG As System.Windows.Forms.PictureBox
    Friend WithEvents PicJumiaNG As System.Windows.Forms.PictureBox
    Friend WithEvents PicNaijNG As System.Windows.Forms.PictureBox
    Friend WithEvents PicGtbankNG As System.Windows.Forms.PictureBox
    Friend WithEvents PicBlogspotNG As System.Windows.Forms.PictureBox
    Friend WithEvents PicLindaikejisblogNG As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' AntarcticaYes reveals this box twelfth and last, after eleven pauses, so with a delay of 500
    ''' it appears 5500 into the reveal; AntarcticaNo hides it with the other eleven.
    ''' </summary>
    Friend WithEvents PicspriCamKids As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' AntarcticaYes shows this box fourth, after three pauses (1500 at a delay of 500), and
    ''' AntarcticaNo hides it; a rename has to reach both routines or neither will compile.
    ''' </summary>
    Friend WithEvents Picbas As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' AntarcticaYes shows this box second, one pause after the first, and sets its Top to
    ''' CountryTop first so it never shows at its designer position.
    ''' </summary>
    Friend WithEvents Picantarcticanimation As System.Windows.Forms.PictureBox
    Friend WithEvents Piccoolantarctica As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' AntarcticaYes reveals this box eleventh, after ten pauses, so at a delay of 500 it appears
    ''' 5000 in; dropping it from AntarcticaNo would leave it on screen under the next country.
    ''' </summary>
    Friend WithEvents Picsouthpole As System.Windows.Forms.PictureBox
End Class
