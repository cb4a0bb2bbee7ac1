' Event handlers on the main form cover three areas: which store the stores picture represents,
' the color of the strip label, and which web mail service the mailbox picture opens. A store menu
' item launches that store on a left mouse-up, and on a right mouse-up sets the picture's image,
' Tag, tooltip and the key saved to StoresUSA.txt. The mail choice is kept both in the
' MyMailChoice field and in MyMailChoice.txt, and the two are always written together. GoMyMail
' dispatches on that field when the mailbox gets a left mouse-up, and any value other than the
' four service keys goes to the custom URL path. Each setting is persisted through WriteMe, with
' spoken feedback through speak.
Imports System.Media
Imports System.Net.Mail

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A left button launches the store, and a right button makes Walmart the store shown by
    ''' PicStoresUSA. Any other button does nothing.
    ''' </summary>
    Private Sub WalmartToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WalmartToolStripMenuItem.MouseUp
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left 'launch selected service 

                Walmart()

            Case Windows.Forms.MouseButtons.Right
                PicStoresUSA.Image = My.Resources.walmart32
                PicStoresUSA.Tag = "walmart"
                WriteMe("StoresUSA.txt", "walmart")
                ToolTip1.SetToolTip(PicStoresUSA, "Walmart")
                speak("Walmart")
        End Select
    End Sub

    ''' <summary>
    ''' Same left/right pattern as the Walmart handler; the Tag and saved key "homedepot" differ
    ''' from the spoken and tooltip text.
    ''' </summary>
    Private Sub HomeDepotToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HomeDepotToolStripMenuItem.MouseUp
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left 'launch selected service 

                HomeDepot()

            Case Windows.Forms.MouseButtons.Right
                PicStoresUSA.Image = My.Resources.homedepot32
                PicStoresUSA.Tag = "homedepot"
                WriteMe("StoresUSA.txt", "homedepot")
                ToolTip1.SetToolTip(PicStoresUSA, "Home Depot")
                speak("home depot")
        End Select
    End Sub

    ''' <summary>
    ''' Same left/right pattern, with "ikea" as the Tag and saved key.
    ''' </summary>
    Private Sub IkeaToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IkeaToolStripMenuItem.MouseUp
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left 'launch selected service 

                Ikea()

            Case Windows.Forms.MouseButtons.Right
                PicStoresUSA.Image = My.Resources.ikea32
                PicStoresUSA.Tag = "ikea"
                WriteMe("StoresUSA.txt", "ikea")
                ToolTip1.SetToolTip(PicStoresUSA, "Ikea")
                speak("ikea")
        End Select
    End Sub

    ''' <summary>
    ''' "nostores" is the key written in place of a store name, with a generic icon and an empty
    ''' tooltip.
    ''' </summary>
    Private Sub NoStoreUSAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoStoreUSAToolStripMenuItem.Click
        PicStoresUSA.Image = My.Resources.store32
        PicStoresUSA.Tag = "nostores"
        WriteMe("StoresUSA.txt", "nostores")
        ToolTip1.SetToolTip(PicStoresUSA, "")
        speak("the stores category is now empty.")
    End Sub

    Private Sub lblBlueBar_Click(sender As System.Object, e As System.EventArgs) Handles lblBlueBar.Click
        selectStripColor()
    End Sub

    ''' <summary>
    ''' Shared by the label click and the menu item; with On Error Resume Next, an error in the
    ''' dialog or the write is skipped without notice.
    ''' </summary>
    Private Sub selectStripColor()
        On Error Resume Next
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblBlueBar.BackColor = ColorDialog1.Color
            ' The color is saved as its signed ARGB integer text; for example, opaque red (alpha
            ' 255, red 255) is stored as -65536.
            WriteMe("GOcolor1.txt", lblBlueBar.BackColor.ToArgb.ToString)
        End If
    End Sub

    Private Sub StripColorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StripColorToolStripMenuItem.Click
        selectStripColor()
    End Sub

    Private Sub PicToolsThings_MouseHover(sender As Object, e As System.EventArgs) Handles PicToolsThings.MouseHover
        ' cnt78 works as a latch, so the label appears only on a hover while cnt78 differs from
        ' 78; once it is set, later hovers leave the label hidden after MouseLeave hides it.
        If cnt78 <> 78 Then
            cnt78 = 78
            lblMyTools.Visible = True
        End If
    End Sub

    Private Sub PicToolsThings_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicToolsThings.MouseLeave
        lblMyTools.Visible = False
    End Sub

    Private Sub PicEarthRotate_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicEarthRotate.MouseEnter
        RotateEarthNo()
    End Sub

    Private Sub HowitworksMailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowitworksMailToolStripMenuItem.Click
        speak("select any 1 of the 4 services below, or, choose My Mail, custom, and define your own custom mail URL, and save. when done, just click the mailbox icon to launch to that mail service ")
        ContextMenuMyMail.Show()
    End Sub

    Private Sub MyMail()
        ' Empty text, or the "MyMail URL" placeholder written by ContextMailRemove, counts as not
        ' configured.
        If Trim(LCase(ContextMyMailURL.Text)) = "" Or ContextMyMailURL.Text.Contains("URL") Then
            speak("my mail has not been configured. to configure, right click the mail box icon")
            Exit Sub
        End If
        If LCase(Trim(ContextMyMailURL.Text)) = "mail.google.com" Then
            Process.Start("https://mail.google.com")
            speak("google mail")
        ElseIf ContextMyMailURL.Text.Contains("://") Then
            ' Text that already has a scheme is opened unchanged.
            Process.Start(ContextMyMailURL.Text)
        ElseIf ContextMyMailURL.Text.Split("/"c)(0).Split("."c).Length > 2 Then
            ' A host that already has a subdomain, such as mail.yahoo.com, gets no "www.".
            Process.Start("https://" + ContextMyMailURL.Text)
        Else
            Process.Start("www." + ContextMyMailURL.Text)
        End If
        ' HideMe runs only after a launch, because the unconfigured case exits earlier.
        HideMe()
    End Sub

    Private Sub PicMailBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicMailBox.MouseLeave
        lblMyMail.Visible = False
    End Sub

    Private Sub GoMyMail()
        ' "custom", written by ContextMailSave, falls into Case Else along with any unknown value.
        Select Case MyMailChoice
            Case "aol"
                aolMail()
            Case "gmail"
                gMail()
            Case "outlook"
                MSMail()
            Case "yahoo"
                yahooMail()
            Case Else
                MyMail()
        End Select
    End Sub

    Private Sub PicMailBox_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicMailBox.MouseUp
        On Error Resume Next
        ' Only a left button launches mail.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        GoMyMail()
    End Sub

    Private Sub mailClean()
        ' Trimming in place means both the saved text and MyMail's comparisons see the URL without
        ' surrounding spaces.
        ContextMyMailURL.Text = Trim(ContextMyMailURL.Text)
    End Sub

    Private Sub ContextMyMailURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMyMailURL.Click
        mailClean()
    End Sub

    ''' <summary>
    ''' With no Handles clause, this runs only if it is attached with AddHandler.
    ''' </summary>
    Private Sub contextMyMailNotesL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mailClean()
    End Sub

    Private Sub ContextMailSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMailSave.Click
        On Error Resume Next
        mailClean()
        WriteMe("MyMailURL.txt", ContextMyMailURL.Text)
        ' Saving also switches the active choice to "custom" in both the file and the field, so
        ' the next mailbox click goes through MyMail.
        WriteMe("MyMailChoice.txt", "custom")
        MyMailChoice = "custom"
        speak("saved")
    End Sub

    Private Sub ContextMailRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMailRemove.Click
        On Error Resume Next
        mailClean()

        ' The placeholder contains "URL", so MyMail treats it as unconfigured. MyMailChoice is
        ' left as it was, so a custom choice now speaks the configuration prompt.
        ContextMyMailURL.Text = "MyMail URL" : WriteMe("MyMailURL.txt", "MyMail URL")
        WriteMe("MyMailNotes.txt", "MyMail Notes")
        speak("removed")
    End Sub

    Private Sub aolMail()
        On Error Resume Next
        Process.Start("https://mail.aol.com")
        HideMe()
    End Sub

    Private Sub gMail()
        On Error Resume Next
        Process.Start("https://mail.google.com")
        HideMe()
    End Sub

    Private Sub MSMail()
        On Error Resume Next
        ' The "outlook" choice opens live.com with no scheme, unlike the other three services.
        Process.Start("www.live.com")
        HideMe()
    End Sub

    Private Sub yahooMail()
        On Error Resume Next
        Process.Start("https://mail.yahoo.com")
        HideMe()
    End Sub

    Private Sub AOLMailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AOLMailToolStripMenuItem.Click
        ' The menu items only record the choice; launching waits for a left click on the mailbox
        ' picture.
        WriteMe("MyMailChoice.txt", "aol")
        MyMailChoice = "aol"
    End Sub

    Private Sub GoogleMailGmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoogleMailGmailToolStripMenuItem.Click
        WriteMe("MyMailChoice.txt", "gmail")
        MyMailChoice = "gmail"
    End Sub

    Private Sub MicrosoftMailOutlookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicrosoftMailOutlookToolStripMenuItem.Click
        WriteMe("MyMailChoice.txt", "outlook")
        MyMailChoice = "outlook"
    End Sub

    Private Sub YahooMailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YahooMailToolStripMenuItem.Click
        WriteMe("MyMailChoice.txt", "yahoo")
        MyMailChoice = "yahoo"
    End Sub

    ''' <summary>
    ''' These three mouse-up handlers and PicEarth_Click have empty bodies, so those events take no
    ''' action here.
    ''' </summary>
    Private Sub CitiToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CitiToolStripMenuItem.MouseUp

    End Sub

    Private Sub FoxNewsToolStripMenuItem_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoxNewsToolStripMenuItem.MouseUp

    End Sub

    Private Sub PicNewsUSA_MouseUp(sender As System.Object, e As System.EventArgs) Handles PicNewsUSA.MouseUp

    End Sub

    Private Sub PicEarth_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
