' Restores the main form's saved state from text files in ApplicationData's GoWorldData folder,
' and holds a few small UI handlers. LoadNotesSettings reads each setting file, most of them only
' after an existence check, and copies the text into labels, menu items, the notes box, the bar
' color and the mail and country fields. Under On Error Resume Next, a read that fails is skipped
' and its target keeps its current value. The saved country code first resets every selection with
' AllNo and then enables the matching country. The other methods toggle the earth pictures and the
' Tools window, place the tray menu, open the website and clear the text box.
Imports System.Speech.Synthesis
Imports System.Media
Imports System.Drawing.Drawing2D

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads all saved settings into the form. It must run after the controls exist, because almost
    ''' every value it reads is written to a control.
    ''' </summary>
    Sub LoadNotesSettings()
        ' Every statement below runs even when an earlier one throws. A missing or unreadable file
        ' leaves only its own target unchanged, and the method never raises an error to its
        ' caller.
        On Error Resume Next

        ' These three reads have no existence check. ReadMe gets only the bare file name, while
        ' the checks below build the full path under ApplicationData\GoWorldData themselves.
        Call ReadMe("BankUSA.txt", PicBanksUSA.Tag)
        Call ReadMe("NewsUSA.txt", PicNewsUSA.Tag)
        Call ReadMe("StoresUSA.txt", PicStoresUSA.Tag)

        If System.IO.File.Exists(ApplicationData & "\GoWorldData\MyNotes.txt") = True Then
            Call ReadMe("MyNotes.txt", Notes.TextBoxMyNotes.Text)
        End If

        If System.IO.File.Exists(ApplicationData & "\GoWorldData\GOcolor1.txt") = True Then
            Call ReadMe("GOcolor1.txt", colorValue)
            ' The single-argument Color.FromArgb treats colorValue as a packed ARGB integer, so
            ' its top byte is the alpha. For example, -16776961 (hex FF0000FF) gives opaque blue.
            lblBlueBar.BackColor = Color.FromArgb(colorValue)
        End If

        If System.IO.File.Exists(ApplicationData & "\GoWorldData\MyMailURL.txt") = True Then
            ' ReadAllText returns the whole file, including any trailing newline, so the menu text
            ' is exactly what was saved.
            ContextMyMailURL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\MyMailURL.txt")
        End If
        ' Unlike its neighbours, this read has no File.Exists guard. When the file is absent, On
        ' Error Resume Next swallows the error and MyMailChoice keeps whatever value it held
        ' before.
        MyMailChoice = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\MyMailChoice.txt")

        ' Ten custom slots follow the same pattern. An optional name file sets the label and its
        ' menu item, and optional URL and notes files fill their own menu items. Each file is
        ' independent, so a slot can get a URL without a name.
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom1Name.txt") = True Then
            lblCustom1.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom1Name.txt")
            ' A saved name equal to ShortNametext is replaced by that slot's default, here "Web1".
            ' The comparison uses the full file text, so a trailing newline in the file prevents
            ' the match and the name is kept as read.
            If lblCustom1.Text = ShortNametext Then
                lblCustom1.Text = "Web1"
            End If
            ' Copying from the label after the replacement keeps the menu name and the label
            ' identical, so both show "Web1" when the default was applied.
            MenuCustom1Name.Text = lblCustom1.Text
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom1URL.txt") = True Then
            MenuCustom1URL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom1URL.txt")
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom1Notes.txt") = True Then
            MenuCustom1Notes.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom1Notes.txt")
        End If

        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom2Name.txt") = True Then
            lblCustom2.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom2Name.txt")
            If lblCustom2.Text = ShortNametext Then
                lblCustom2.Text = "Web2"
            End If
            MenuCustom2Name.Text = lblCustom2.Text
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom2URL.txt") = True Then
            MenuCustom2URL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom2URL.txt")
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom2Notes.txt") = True Then
            MenuCustom2Notes.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom2Notes.txt")
        End If

        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom3Name.txt") = True Then
            lblCustom3.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom3Name.txt")
            If lblCustom3.Text = ShortNametext Then
                lblCustom3.Text = "Web3"
            End If
            MenuCustom3Name.Text = lblCustom3.Text
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom3URL.txt") = True Then
            MenuCustom3URL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom3URL.txt")
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom3Notes.txt") = True Then
            MenuCustom3Notes.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom3Notes.txt")
        End If

        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom4Name.txt") = True Then
            lblCustom4.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom4Name.txt")
            If lblCustom4.Text = ShortNametext Then
                lblCustom4.Text = "Web4"
            End If
            MenuCustom4Name.Text = lblCustom4.Text
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom4URL.txt") = True Then
            MenuCustom4URL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom4URL.txt")
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom4Notes.txt") = True Then
            MenuCustom4Notes.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom4Notes.txt")
        End If

        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom5Name.txt") = True Then
            lblCustom5.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom5Name.txt")
            If lblCustom5.Text = ShortNametext Then
                lblCustom5.Text = "Web5"
            End If
            MenuCustom5Name.Text = lblCustom5.Text
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom5URL.txt") = True Then
            MenuCustom5URL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom5URL.txt")
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom5Notes.txt") = True Then
            MenuCustom5Notes.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom5Notes.txt")
        End If

        ' Slots 6 to 10 repeat the same three reads; only the file names, controls and default
        ' name change.
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom6Name.txt") = True Then
            lblCustom6.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom6Name.txt")
            If lblCustom6.Text = ShortNametext Then
                lblCustom6.Text = "Web6"
            End If
            MenuCustom6Name.Text = lblCustom6.Text
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom6URL.txt") = True Then
            MenuCustom6URL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom6URL.txt")
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom6Notes.txt") = True Then
            MenuCustom6Notes.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom6Notes.txt")
        End If

        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom7Name.txt") = True Then
            lblCustom7.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom7Name.txt")
            If lblCustom7.Text = ShortNametext Then
                lblCustom7.Text = "Web7"
            End If
            MenuCustom7Name.Text = lblCustom7.Text
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom7URL.txt") = True Then
            MenuCustom7URL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom7URL.txt")
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom7Notes.txt") = True Then
            MenuCustom7Notes.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom7Notes.txt")
        End If

        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom8Name.txt") = True Then
            lblCustom8.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom8Name.txt")
            If lblCustom8.Text = ShortNametext Then
                lblCustom8.Text = "Web8"
            End If
            MenuCustom8Name.Text = lblCustom8.Text
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom8URL.txt") = True Then
            MenuCustom8URL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom8URL.txt")
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom8Notes.txt") = True Then
            MenuCustom8Notes.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom8Notes.txt")
        End If

        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom9Name.txt") = True Then
            lblCustom9.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom9Name.txt")
            If lblCustom9.Text = ShortNametext Then
                lblCustom9.Text = "Web9"
            End If
            MenuCustom9Name.Text = lblCustom9.Text
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom9URL.txt") = True Then
            MenuCustom9URL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom9URL.txt")
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom9Notes.txt") = True Then
            MenuCustom9Notes.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom9Notes.txt")
        End If

        ' Slot 10's default is "Web10". The default always uses the slot number, matching the
        ' digits in the file and control names.
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom10Name.txt") = True Then
            lblCustom10.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom10Name.txt")
            If lblCustom10.Text = ShortNametext Then
                lblCustom10.Text = "Web10"
            End If
            MenuCustom10Name.Text = lblCustom10.Text
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom10URL.txt") = True Then
            MenuCustom10URL.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom10URL.txt")
        End If
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Custom10Notes.txt") = True Then
            MenuCustom10Notes.Text = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Custom10Notes.txt")
        End If

        ' The country code picks the country to enable. Each branch calls AllNo before its country
        ' routine, so the reset runs first and the chosen routine always acts last.
        If System.IO.File.Exists(ApplicationData & "\GoWorldData\Country.txt") = True Then
            MyCountry = My.Computer.FileSystem.ReadAllText(ApplicationData & "\GoWorldData\Country.txt")
            ' Matching is exact on the whole file text. A file holding "GB" selects
            ' GreatBritainYes. "GB" followed by a newline, or any code not listed, matches no
            ' branch, so neither AllNo nor any country routine runs and MyCountry keeps the
            ' unmatched text.
            If MyCountry = "NG" Then
                Call AllNo()
                Call NigeriaYes()
            ElseIf MyCountry = "AN" Then
                Call AllNo()
                Call AntarcticaYes()
            ElseIf MyCountry = "NL" Then
                Call AllNo()
                Call NetherlandsYes()
            ElseIf MyCountry = "AU" Then
                Call AllNo()
                Call AustraliaYes()
            ElseIf MyCountry = "GB" Then
                Call AllNo()
                Call GreatBritainYes()
            ElseIf MyCountry = "C" Then
                Call AllNo()
                Call ChinaYes()
            ElseIf MyCountry = "CA" Then
                Call AllNo()
                Call CanadaYes()
            ElseIf MyCountry = "U" Then
                Call AllNo()
                Call USAYes()
            ElseIf MyCountry = "S" Then
                Call AllNo()
                Call SpainYes()
            ElseIf MyCountry = "I" Then
                Call AllNo()
                Call indiaYes()
            ElseIf MyCountry = "B" Then
                Call AllNo()
                Call BrazilYes()
            ElseIf MyCountry = "M" Then
                Call AllNo()
                Call MexicoYes()
            ElseIf MyCountry = "J" Then
                Call AllNo()
                Call JapanYes()
            ElseIf MyCountry = "G" Then
                Call AllNo()
                Call GermanyYes()
            ElseIf MyCountry = "F" Then
                Call AllNo()
                Call FranceYes()
            ElseIf MyCountry = "R" Then
                Call AllNo()
                Call RussiaYes()
            ElseIf MyCountry = "IT" Then
                Call AllNo()
                Call ItalyYes()
            ElseIf MyCountry = "W" Then
                ' A saved "W" resets the selections and then calls WorldYes.
                Call AllNo()
                Call WorldYes()
            End If
        Else
            ' With no country file, the selections are reset and MyCountry becomes "W". Unlike the
            ' branch for a saved "W", this path does not call WorldYes.
            Call AllNo()
            MyCountry = "W"
        End If
    End Sub

    ''' <summary>
    ''' Shows the rotating earth over the static one. BringToFront moves it to the top of the
    ''' z-order, so it covers the static picture wherever the two overlap.
    ''' </summary>
    Private Sub RotateEarth()
        PicEarth.Visible = True
        PicEarthRotate.Visible = True
        PicEarthRotate.BringToFront()
    End Sub
    ''' <summary>
    ''' Keeps the static earth visible and hides only the rotating picture, so one earth image stays
    ''' on screen.
    ''' </summary>
    Private Sub RotateEarthNo()
        PicEarth.Visible = True
        PicEarthRotate.Visible = False
    End Sub

    ''' <summary>
    ''' Toggles the Tools window. A visible window is hidden and the method returns early so it is
    ''' not shown again; otherwise the window is shown.
    ''' </summary>
    Private Sub picTools_Click(sender As Object, e As EventArgs)
        If Tools.Visible = True Then
            Tools.Hide()
            Return
        End If
        Tools.Show()
    End Sub

    ''' <summary>
    ''' Only a left-button release is handled. Other buttons match no Case and do nothing.
    ''' </summary>
    Private Sub NotifyIcon1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseUp
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                ' The menu's bottom-right corner is placed at the primary screen's bottom-right
                ' corner. On a 1920 by 1080 screen with a 200 by 150 menu, it opens at 1720, 930.
                ' Screen.Bounds includes the taskbar area, so the menu can sit over the taskbar.
                Me.ContextNotify.Show((My.Computer.Screen.Bounds.Width - Me.ContextNotify.Width), (My.Computer.Screen.Bounds.Height - Me.ContextNotify.Height))
                Return
        End Select
    End Sub

    Private Sub VisitWebsiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VisitWebsiteToolStripMenuItem.Click
        goworldgo()
    End Sub
    ''' <summary>
    ''' Opens the website through the shell's default handler, announces it by speech, then hides
    ''' the form. Because of On Error Resume Next, speak and HideMe still run if Process.Start
    ''' fails.
    ''' </summary>
    Private Sub goworldgo()
        On Error Resume Next
        System.Diagnostics.Process.Start("www.globe-start.example")
        speak("Globe start, dot example.")
        HideMe()
    End Sub
    Private Sub TextBox_Click(sender As Object, e As EventArgs) Handles TextBox.Click
    End Sub

    ''' <summary>
    ''' A double-click empties the box at once, whether or not ClearTextTimer is running.
    ''' </summary>
    Private Sub TextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox.DoubleClick
        TextBox.Text = ""
    End Sub

    Private Sub TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox.MouseEnter
        ' Hovering over the box stops ClearTextTimer. This handler only disables it and never turns
        ' it back on.
        ClearTextTimer.Enabled = False
    End Sub

End Class
