Partial Class Main
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        '
        'HowitworksStoresToolStripMenuItem
        '
        Me.HowitworksStoresToolStripMenuItem.Text = "How does it work. (click)"
        '
        'ToolStripSeparator58
        '
        Me.ToolStripSeparator58.Name = "ToolStripSeparator58"
        Me.ToolStripSeparator58.Size = New System.Drawing.Size(329, 6)
        '
        'BestBuyToolStripMenuItem
        '
        Me.BestBuyToolStripMenuItem.Image = My.Resources.Resources.bestbuyCA
        Me.BestBuyToolStripMenuItem.Name = "BestBuyToolStripMenuItem"
        Me.BestBuyToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.BestBuyToolStripMenuItem.Text = "Best Buy"
        '
        'HomeDepotToolStripMenuItem
        '
        Me.HomeDepotToolStripMenuItem.Image = My.Resources.Resources.homedepot32
        Me.HomeDepotToolStripMenuItem.Name = "HomeDepotToolStripMenuItem"
        Me.HomeDepotToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.HomeDepotToolStripMenuItem.Text = "Home Depot"
        '
        'IkeaToolStripMenuItem
        '
        Me.IkeaToolStripMenuItem.Image = My.Resources.Resources.ikea32
        Me.IkeaToolStripMenuItem.Name = "IkeaToolStripMenuItem"
        Me.IkeaToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.IkeaToolStripMenuItem.Text = "Ikea"
        '
        'TargetToolStripMenuItem
        '
        Me.TargetToolStripMenuItem.Image = My.Resources.Resources.target32
        Me.TargetToolStripMenuItem.Name = "TargetToolStripMenuItem"
        Me.TargetToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.TargetToolStripMenuItem.Text = "Target"
        '
        'WalmartToolStripMenuItem
        '
        Me.WalmartToolStripMenuItem.Image = My.Resources.Resources.walmart32
        Me.WalmartToolStripMenuItem.Name = "WalmartToolStripMenuItem"
        Me.WalmartToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.WalmartToolStripMenuItem.Text = "Walmart"
        '
        'ToolStripSeparator54
        '
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        Me.ToolStripSeparator54.Size = New System.Drawing.Size(329, 6)
        '
        'NoStoreUSAToolStripMenuItem
        '
        Me.NoStoreUSAToolStripMenuItem.Image = My.Resources.Resources.store32
        Me.NoStoreUSAToolStripMenuItem.Name = "NoStoreUSAToolStripMenuItem"
        Me.NoStoreUSAToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.NoStoreUSAToolStripMenuItem.Text = "No Store"
        '
        'ContextSpeech
        '
        Me.ContextSpeech.BackColor = System.Drawing.Color.White
        Me.ContextSpeech.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextSpeech.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextSpeech.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClickEachEntryToolStripMenuItem, Me.ToolStripSeparator45, Me.ToolStripGoWorlds, Me.ToolStripSeparator41, Me.LaunchWebsitesToolStrip, Me.ToolStripSeparator42, Me.ToolStripMoreCommands, Me.ToolStripSeparator49, Me.ToolStripTip})
        Me.ContextSpeech.Name = "ContextMyPc"
        Me.ContextSpeech.Size = New System.Drawing.Size(404, 218)
        Me.ContextSpeech.Text = "GO - Notification area."
        '
        'ClickEachEntryToolStripMenuItem
        '
        Me.ClickEachEntryToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ClickEachEntryToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickEachEntryToolStripMenuItem.Image = My.Resources.Resources.TaskManager
        Me.ClickEachEntryToolStripMenuItem.Name = "ClickEachEntryToolStripMenuItem"
        Me.ClickEachEntryToolStripMenuItem.Size = New System.Drawing.Size(403, 38)
        Me.ClickEachEntryToolStripMenuItem.Text = "Click each entry for information."
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(400, 6)
        '
        'ToolStripGoWorlds
        '
        Me.ToolStripGoWorlds.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripGoWorlds.Image = CType(resources.GetObject("ToolStripGoWorlds.Image"), System.Drawing.Image)
        Me.ToolStripGoWorlds.Name = "ToolStripGoWorlds"
        Me.ToolStripGoWorlds.Size = New System.Drawing.Size(403, 38)
        Me.ToolStripGoWorlds.Text = "Go Country (click)"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(400, 6)
        '
        'LaunchWebsitesToolStrip
        '
        Me.LaunchWebsitesToolStrip.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaunchWebsitesToolStrip.Image = CType(resources.GetObject("LaunchWebsitesToolStrip.Image"), System.Drawing.Image)
        Me.LaunchWebsitesToolStrip.Name = "LaunchWebsitesToolStrip"
        Me.LaunchWebsitesToolStrip.Size = New System.Drawing.Size(403, 38)
        Me.LaunchWebsitesToolStrip.Text = "Launch Websites (click)"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(400, 6)
        '
        'ToolStripMoreCommands
        '
        Me.ToolStripMoreCommands.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyDesktopToolStripMenuItem, Me.ToolStripSeparator53, Me.ToolStripMyPC, Me.ToolStripSeparator52, Me.contextMyNotes, Me.ToolStripSeparator47, Me.MyMailToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripReadToMe, Me.ToolStripSeparator46})
        Me.ToolStripMoreCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMoreCommands.Image = My.Resources.Resources.PlusYellow
        Me.ToolStripMoreCommands.Name = "ToolStripMoreCommands"
        Me.ToolStripMoreCommands.Size = New System.Drawing.Size(403, 38)
        Me.ToolStripMoreCommands.Text = "More Commands ..."
        '
        'MyDesktopToolStripMenuItem
        '
        Me.MyDesktopToolStripMenuItem.Image = My.Resources.Resources.computer
        Me.MyDesktopToolStripMenuItem.Name = "MyDesktopToolStripMenuItem"
        Me.MyDesktopToolStripMenuItem.Size = New System.Drawing.Size(265, 30)
        Me.MyDesktopToolStripMenuItem.Text = "My Desktop (click)"
        '
        'ToolStripSeparator53
        '
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        Me.ToolStripSeparator53.Size = New System.Drawing.Size(262, 6)
        '
        'ToolStripMyPC
        '
        Me.ToolStripMyPC.Image = My.Resources.Resources.computer
        Me.ToolStripMyPC.Name = "ToolStripMyPC"
        Me.ToolStripMyPC.Size = New System.Drawing.Size(265, 30)
        Me.ToolStripMyPC.Text = "My PC (click)"
        '
        'ToolStripSeparator52
        '
        Me.ToolStripSeparator52.Name = "ToolStripSeparator52"
        Me.ToolStripSeparator52.Size = New System.Drawing.Size(262, 6)
        '
        'contextMyNotes
        '
        Me.contextMyNotes.Image = My.Resources.Resources.NotesIcon32
        Me.contextMyNotes.Name = "contextMyNotes"
        Me.contextMyNotes.Size = New System.Drawing.Size(265, 30)
        Me.contextMyNotes.Text = "My Notes (click)"
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        Me.ToolStripSeparator47.Size = New System.Drawing.Size(262, 6)
        '
        'MyMailToolStripMenuItem
        '
        Me.MyMailToolStripMenuItem.Image = My.Resources.Resources.mailBox656678
        Me.MyMailToolStripMenuItem.Name = "MyMailToolStripMenuItem"
        Me.MyMailToolStripMenuItem.Size = New System.Drawing.Size(265, 30)
        Me.MyMailToolStripMenuItem.Text = "My Mail (click)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(262, 6)
        '
        'ToolStripReadToMe
        '
        Me.ToolStripReadToMe.Image = My.Resources.Resources.speakerr656678
        Me.ToolStripReadToMe.Name = "ToolStripReadToMe"
        Me.ToolStripReadToMe.Size = New System.Drawing.Size(265, 30)
        Me.ToolStripReadToMe.Text = "Read To Me (click)"
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        Me.ToolStripSeparator46.Size = New System.Drawing.Size(262, 6)
        '
        'ToolStripSeparator49
        '
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        Me.ToolStripSeparator49.Size = New System.Drawing.Size(400, 6)
        '
        'ToolStripTip
        '
        Me.ToolStripTip.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextForBestResults, Me.contextBeep})
        Me.ToolStripTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTip.Image = My.Resources.Resources.hint
        Me.ToolStripTip.Name = "ToolStripTip"
        Me.ToolStripTip.Size = New System.Drawing.Size(403, 38)
        Me.ToolStripTip.Text = "Some Speech Recognition Tips"
        '
        'contextForBestResults
        '
        Me.contextForBestResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contextForBestResults.Image = My.Resources.Resources.hint
        Me.contextForBestResults.Name = "contextForBestResults"
        Me.contextForBestResults.Size = New System.Drawing.Size(398, 30)
        Me.contextForBestResults.Text = "For best results  ...  (click)"
        '
        'contextBeep
        '
        Me.contextBeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contextBeep.Image = My.Resources.Resources.hint
        Me.contextBeep.Name = "contextBeep"
        Me.contextBeep.Size = New System.Drawing.Size(398, 30)
        Me.contextBeep.Text = "When you click the mic ...  (click)"
        '
        'ContextCustomWeb1
        '
        Me.ContextCustomWeb1.BackColor = System.Drawing.SystemColors.Control
        Me.ContextCustomWeb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextCustomWeb1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextCustomWeb1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomWeb1})
        Me.ContextCustomWeb1.Name = "ContextMyPc"
        Me.ContextCustomWeb1.Size = New System.Drawing.Size(242, 42)
        '
        'CustomWeb1
        '
        Me.CustomWeb1.BackColor = System.Drawing.SystemColors.Control
        Me.CustomWeb1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCustom1URL, Me.ToolStripSeparator25, Me.MenuCustom1Name, Me.MenuCustom1Notes, Me.ToolStripSeparator26, Me.MenuCustom1Save, Me.ToolStripSeparator27, Me.MenuCustom1Remove})
        Me.CustomWeb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.CustomWeb1.Image = My.Resources.Resources.SquareBluePlus
        Me.CustomWeb1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomWeb1.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomWeb1.Name = "CustomWeb1"
        Me.CustomWeb1.Size = New System.Drawing.Size(241, 38)
        Me.CustomWeb1.Text = "Custom Web 1"
        '
        'MenuCustom1URL
        '
        Me.MenuCustom1URL.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom1URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom1URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom1URL.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom1URL.Name = "MenuCustom1URL"
        Me.MenuCustom1URL.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom1URL.Text = "cars.com (example/remove)"
        Me.MenuCustom1URL.ToolTipText = "no http//: @ www. "
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom1Name
        '
        Me.MenuCustom1Name.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom1Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom1Name.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom1Name.MaxLength = 6
        Me.MenuCustom1Name.Name = "MenuCustom1Name"
        Me.MenuCustom1Name.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom1Name.Text = "Cars"
        Me.MenuCustom1Name.ToolTipText = "no more than 6 letters"
        '
        'MenuCustom1Notes
        '
        Me.MenuCustom1Notes.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom1Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom1Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom1Notes.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom1Notes.MaxLength = 32
        Me.MenuCustom1Notes.Name = "MenuCustom1Notes"
        Me.MenuCustom1Notes.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom1Notes.Text = "Pat 555 555-0100 ext 12"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom1Save
        '
        Me.MenuCustom1Save.Image = My.Resources.Resources.Drive
        Me.MenuCustom1Save.Name = "MenuCustom1Save"
        Me.MenuCustom1Save.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom1Save.Text = "Save"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom1Remove
        '
        Me.MenuCustom1Remove.Image = My.Resources.Resources.DriveX32
        Me.MenuCustom1Remove.Name = "MenuCustom1Remove"
        Me.MenuCustom1Remove.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom1Remove.Text = "Remove"
        '
        'ContextCustomWeb2
        '
        Me.ContextCustomWeb2.BackColor = System.Drawing.SystemColors.Control
        Me.ContextCustomWeb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextCustomWeb2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextCustomWeb2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomWeb2})
        Me.ContextCustomWeb2.Name = "ContextMyPc"
        Me.ContextCustomWeb2.Size = New System.Drawing.Size(242, 42)
        '
        'CustomWeb2
        '
        Me.CustomWeb2.BackColor = System.Drawing.SystemColors.Control
        Me.CustomWeb2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCustom2URL, Me.ToolStripSeparator1, Me.MenuCustom2Name, Me.MenuCustom2Notes, Me.ToolStripSeparator9, Me.MenuCustom2Save, Me.ToolStripSeparator13, Me.MenuCustom2Remove})
        Me.CustomWeb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.CustomWeb2.Image = My.Resources.Resources.SquareBluePlus
        Me.CustomWeb2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomWeb2.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomWeb2.Name = "CustomWeb2"
        Me.CustomWeb2.Size = New System.Drawing.Size(241, 38)
        Me.CustomWeb2.Text = "Custom Web 2"
        '
        'MenuCustom2URL
        '
        Me.MenuCustom2URL.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom2URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom2URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom2URL.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom2URL.Name = "MenuCustom2URL"
        Me.MenuCustom2URL.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom2URL.Text = "URL"
        Me.MenuCustom2URL.ToolTipText = "no http//: @ www. "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom2Name
        '
        Me.MenuCustom2Name.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom2Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom2Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom2Name.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom2Name.MaxLength = 6
        Me.MenuCustom2Name.Name = "MenuCustom2Name"
        Me.MenuCustom2Name.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom2Name.Text = "Short Name"
        Me.MenuCustom2Name.ToolTipText = "no more than 6 letters"
        '
        'MenuCustom2Notes
        '
        Me.MenuCustom2Notes.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom2Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom2Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom2Notes.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom2Notes.MaxLength = 32
        Me.MenuCustom2Notes.Name = "MenuCustom2Notes"
        Me.MenuCustom2Notes.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom2Notes.Text = "Notes"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom2Save
        '
        Me.MenuCustom2Save.Image = My.Resources.Resources.Drive
        Me.MenuCustom2Save.Name = "MenuCustom2Save"
        Me.MenuCustom2Save.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom2Save.Text = "Save"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom2Remove
        '
        Me.MenuCustom2Remove.Image = My.Resources.Resources.DriveX32
        Me.MenuCustom2Remove.Name = "MenuCustom2Remove"
        Me.MenuCustom2Remove.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom2Remove.Text = "Remove"
        '
        'lblCountry
        '
        Me.lblCountry.BackColor = System.Drawing.Color.Transparent
        Me.lblCountry.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountry.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCountry.Location = New System.Drawing.Point(516, 223)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(99, 20)
        Me.lblCountry.TabIndex = 403
        Me.lblCountry.Text = "Go World"
        Me.lblCountry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContextCountries
        '
        Me.ContextCountries.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Bold)
        Me.ContextCountries.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextAfrica, Me.contextAntarcticaContinent, Me.contextAsia, Me.contextAustraliaContinent, Me.contextEurope, Me.contextNorthAmerica, Me.contextSouthAmerica, Me.ToolStripSeparator48, Me.ToolStripGoWorld})
        Me.ContextCountries.Name = "ContextRight"
        Me.ContextCountries.Size = New System.Drawing.Size(249, 314)
        Me.ContextCountries.Text = "Show/Hide Chinese Webs"
        '
        'contextAfrica
        '
        Me.contextAfrica.BackColor = System.Drawing.SystemColors.Control
        Me.contextAfrica.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextNigeria})
        Me.contextAfrica.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.contextAfrica.Image = My.Resources.Resources.Africa
        Me.contextAfrica.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.contextAfrica.Name = "contextAfrica"
        Me.contextAfrica.Size = New System.Drawing.Size(248, 38)
        Me.contextAfrica.Text = "Africa"
        '
        'contextNigeria
        '
        Me.contextNigeria.BackColor = System.Drawing.SystemColors.Control
        Me.contextNigeria.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.contextNigeria.Image = My.Resources.Resources.nigeria32
        Me.contextNigeria.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.contextNigeria.Name = "contextNigeria"
        Me.contextNigeria.Size = New System.Drawing.Size(168, 38)
        Me.contextNigeria.Text = "Nigeria"
        '
        'contextAntarcticaContinent
        '
        Me.contextAntarcticaContinent.BackColor = System.Drawing.SystemColors.Control
        Me.contextAntarcticaContinent.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextAntarctica})
        Me.contextAntarcticaContinent.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.contextAntarcticaContinent.Image = My.Resources.Resources.antarctia
        Me.contextAntarcticaContinent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.contextAntarcticaContinent.Name = "contextAntarcticaContinent"
        Me.contextAntarcticaContinent.Size = New System.Drawing.Size(248, 38)
        Me.contextAntarcticaContinent.Text = "Antarctica"
        '
        'contextAntarctica
        '
        Me.contextAntarctica.BackColor = System.Drawing.SystemColors.Control
        Me.contextAntarctica.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.contextAntarctica.Image = My.Resources.Resources.antarctica
        Me.contextAntarctica.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.contextAntarctica.Name = "contextAntarctica"
        Me.contextAntarctica.Size = New System.Drawing.Size(196, 38)
        Me.contextAntarctica.Text = "Antarctica"
        '
        'contextAsia
        '
        Me.contextAsia.BackColor = System.Drawing.SystemColors.Control
        Me.contextAsia.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripGOchina, Me.ToolStripIndia, Me.ToolStripGOjapan, Me.ToolStripGOrussia})
        Me.contextAsia.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.contextAsia.Image = My.Resources.Resources.Asia
        Me.contextAsia.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.contextAsia.Name = "contextAsia"
        Me.contextAsia.Size = New System.Drawing.Size(248, 38)
        Me.contextAsia.Text = "Asia"
        '
        'ToolStripGOchina
        '
        Me.ToolStripGOchina.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGOchina.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGOchina.Image = My.Resources.Resources.chinese32c32
        Me.ToolStripGOchina.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGOchina.Name = "ToolStripGOchina"
        Me.ToolStripGOchina.Size = New System.Drawing.Size(166, 38)
        Me.ToolStripGOchina.Text = "China"
        '
        'ToolStripIndia
        '
        Me.ToolStripIndia.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripIndia.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripIndia.Image = My.Resources.Resources.India32
        Me.ToolStripIndia.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripIndia.Name = "ToolStripIndia"
        Me.ToolStripIndia.Size = New System.Drawing.Size(166, 38)
        Me.ToolStripIndia.Text = "India"
        '
        'ToolStripGOjapan
        '
        Me.ToolStripGOjapan.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGOjapan.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGOjapan.Image = My.Resources.Resources.JapGirl32
        Me.ToolStripGOjapan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGOjapan.Name = "ToolStripGOjapan"
        Me.ToolStripGOjapan.Size = New System.Drawing.Size(166, 38)
        Me.ToolStripGOjapan.Text = "Japan"
        '
        'ToolStripGOrussia
        '
        Me.ToolStripGOrussia.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGOrussia.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGOrussia.Image = My.Resources.Resources.russia32
        Me.ToolStripGOrussia.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGOrussia.Name = "ToolStripGOrussia"
        Me.ToolStripGOrussia.Size = New System.Drawing.Size(166, 38)
        Me.ToolStripGOrussia.Text = "Russia"
        '
        'contextAustraliaContinent
        '
        Me.contextAustraliaContinent.BackColor = System.Drawing.SystemColors.Control
        Me.contextAustraliaContinent.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripAustralia})
        Me.contextAustraliaContinent.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.contextAustraliaContinent.Image = My.Resources.Resources.Australia
        Me.contextAustraliaContinent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.contextAustraliaContinent.Name = "contextAustraliaContinent"
        Me.contextAustraliaContinent.Size = New System.Drawing.Size(248, 38)
        Me.contextAustraliaContinent.Text = "Australia"
        '
        'ToolStripAustralia
        '
        Me.ToolStripAustralia.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripAustralia.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripAustralia.Image = My.Resources.Resources.australia32
        Me.ToolStripAustralia.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripAustralia.Name = "ToolStripAustralia"
        Me.ToolStripAustralia.Size = New System.Drawing.Size(184, 38)
        Me.ToolStripAustralia.Text = "Australia"
        '
        'contextEurope
        '
        Me.contextEurope.BackColor = System.Drawing.SystemColors.Control
        Me.contextEurope.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripGOfrance, Me.ToolStripGOgermany, Me.ToolStripGoGreatBritain, Me.ToolStripGOitaly, Me.ToolStripGoNetherlands, Me.ToolStripGOspain})
        Me.contextEurope.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.contextEurope.Image = My.Resources.Resources.Europe
        Me.contextEurope.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.contextEurope.Name = "contextEurope"
        Me.contextEurope.Size = New System.Drawing.Size(248, 38)
        Me.contextEurope.Text = "Europe"
        '
        'ToolStripGOfrance
        '
        Me.ToolStripGOfrance.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGOfrance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGOfrance.Image = My.Resources.Resources.france32
        Me.ToolStripGOfrance.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGOfrance.Name = "ToolStripGOfrance"
        Me.ToolStripGOfrance.Size = New System.Drawing.Size(226, 44)
        Me.ToolStripGOfrance.Text = "France"
        '
        'ToolStripGOgermany
        '
        Me.ToolStripGOgermany.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGOgermany.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGOgermany.Image = CType(resources.GetObject("ToolStripGOgermany.Image"), System.Drawing.Image)
        Me.ToolStripGOgermany.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGOgermany.Name = "ToolStripGOgermany"
        Me.ToolStripGOgermany.Size = New System.Drawing.Size(226, 44)
        Me.ToolStripGOgermany.Text = "Germany"
        '
        'ToolStripGoGreatBritain
        '
        Me.ToolStripGoGreatBritain.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGoGreatBritain.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGoGreatBritain.Image = My.Resources.Resources.GreatBritain32
        Me.ToolStripGoGreatBritain.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGoGreatBritain.Name = "ToolStripGoGreatBritain"
        Me.ToolStripGoGreatBritain.Size = New System.Drawing.Size(226, 44)
        Me.ToolStripGoGreatBritain.Text = "Great Britain"
        '
        'ToolStripGOitaly
        '
        Me.ToolStripGOitaly.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGOitaly.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGOitaly.Image = My.Resources.Resources.italy32
        Me.ToolStripGOitaly.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGOitaly.Name = "ToolStripGOitaly"
        Me.ToolStripGOitaly.Size = New System.Drawing.Size(226, 44)
        Me.ToolStripGOitaly.Text = "Italy"
        '
        'ToolStripGoNetherlands
        '
        Me.ToolStripGoNetherlands.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGoNetherlands.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGoNetherlands.Image = My.Resources.Resources.netherlands32
        Me.ToolStripGoNetherlands.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGoNetherlands.Name = "ToolStripGoNetherlands"
        Me.ToolStripGoNetherlands.Size = New System.Drawing.Size(226, 44)
        Me.ToolStripGoNetherlands.Text = "Netherlands"
        '
        'ToolStripGOspain
        '
        Me.ToolStripGOspain.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGOspain.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGOspain.Image = My.Resources.Resources.Spanish32
        Me.ToolStripGOspain.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGOspain.Name = "ToolStripGOspain"
        Me.ToolStripGOspain.Size = New System.Drawing.Size(226, 44)
        Me.ToolStripGOspain.Text = "Spain"
        '
        'contextNorthAmerica
        '
        Me.contextNorthAmerica.BackColor = System.Drawing.SystemColors.Control
        Me.contextNorthAmerica.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripGoCanada, Me.ToolStripMexico, Me.ToolStripGOusa})
        Me.contextNorthAmerica.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.contextNorthAmerica.Image = My.Resources.Resources.NorthAmerica
        Me.contextNorthAmerica.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.contextNorthAmerica.Name = "contextNorthAmerica"
        Me.contextNorthAmerica.Size = New System.Drawing.Size(248, 38)
        Me.contextNorthAmerica.Text = "North America"
        '
        'ToolStripGoCanada
        '
        Me.ToolStripGoCanada.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGoCanada.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGoCanada.Image = My.Resources.Resources.canada32
        Me.ToolStripGoCanada.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGoCanada.Name = "ToolStripGoCanada"
        Me.ToolStripGoCanada.Size = New System.Drawing.Size(175, 38)
        Me.ToolStripGoCanada.Text = "Canada"
        '
        'ToolStripMexico
        '
        Me.ToolStripMexico.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMexico.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripMexico.Image = My.Resources.Resources.mexico32
        Me.ToolStripMexico.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMexico.Name = "ToolStripMexico"
        Me.ToolStripMexico.Size = New System.Drawing.Size(175, 38)
        Me.ToolStripMexico.Text = "Mexico"
        '
        'ToolStripGOusa
        '
        Me.ToolStripGOusa.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGOusa.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGOusa.Image = My.Resources.Resources.USA32
        Me.ToolStripGOusa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGOusa.Name = "ToolStripGOusa"
        Me.ToolStripGOusa.Size = New System.Drawing.Size(175, 38)
        Me.ToolStripGOusa.Text = "USA"
        '
        'contextSouthAmerica
        '
        Me.contextSouthAmerica.BackColor = System.Drawing.SystemColors.Control
        Me.contextSouthAmerica.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripBrazil})
        Me.contextSouthAmerica.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.contextSouthAmerica.Image = My.Resources.Resources.SouthAmerica
        Me.contextSouthAmerica.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.contextSouthAmerica.Name = "contextSouthAmerica"
        Me.contextSouthAmerica.Size = New System.Drawing.Size(248, 38)
        Me.contextSouthAmerica.Text = "South America"
        '
        'ToolStripBrazil
        '
        Me.ToolStripBrazil.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripBrazil.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripBrazil.Image = My.Resources.Resources.brazil32
        Me.ToolStripBrazil.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripBrazil.Name = "ToolStripBrazil"
        Me.ToolStripBrazil.Size = New System.Drawing.Size(154, 38)
        Me.ToolStripBrazil.Text = "Brazil"
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        Me.ToolStripSeparator48.Size = New System.Drawing.Size(245, 6)
        '
        'ToolStripGoWorld
        '
        Me.ToolStripGoWorld.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripGoWorld.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripGoWorld.Image = My.Resources.Resources.earth322
        Me.ToolStripGoWorld.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripGoWorld.Name = "ToolStripGoWorld"
        Me.ToolStripGoWorld.Size = New System.Drawing.Size(248, 38)
        Me.ToolStripGoWorld.Text = "Go World"
        '
        'btnHide2
        '
        Me.btnHide2.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnHide2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHide2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnHide2.FlatAppearance.BorderSize = 0
        Me.btnHide2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnHide2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnHide2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHide2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnHide2.ForeColor = System.Drawing.Color.Gray
        Me.btnHide2.Location = New System.Drawing.Point(253, 13)
        Me.btnHide2.Name = "btnHide2"
        Me.btnHide2.Size = New System.Drawing.Size(76, 34)
        Me.btnHide2.TabIndex = 339
        Me.btnHide2.TabStop = False
        Me.btnHide2.Text = "Hide"
        Me.btnHide2.UseVisualStyleBackColor = False
        '
        'btnDesktop
        '
        Me.btnDesktop.AutoSize = True
        Me.btnDesktop.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnDesktop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDesktop.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnDesktop.FlatAppearance.BorderSize = 0
        Me.btnDesktop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnDesktop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDesktop.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnDesktop.ForeColor = System.Drawing.Color.Gray
        Me.btnDesktop.Location = New System.Drawing.Point(29, 13)
        Me.btnDesktop.Name = "btnDesktop"
        Me.btnDesktop.Size = New System.Drawing.Size(88, 34)
        Me.btnDesktop.TabIndex = 348
        Me.btnDesktop.TabStop = False
        Me.btnDesktop.Text = "Desktop"
        Me.btnDesktop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDesktop.UseVisualStyleBackColor = False
        '
        'ContextRight
        '
        Me.ContextRight.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Bold)
        Me.ContextRight.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemShowVideos, Me.ToolStripSeparator3, Me.StripColorToolStripMenuItem, Me.ToolStripSeparator60, Me.ComputerToolStripMenuItem, Me.ToolStripSeparator8, Me.GoWorldSiteToolStripMenuItem, Me.ToolStripSeparator51, Me.ToolStripExit})
        Me.ContextRight.Name = "ContextRight"
        Me.ContextRight.Size = New System.Drawing.Size(299, 218)
        Me.ContextRight.Text = "Show/Hide Chinese Webs"
        '
        'ToolStripMenuItemShowVideos
        '
        Me.ToolStripMenuItemShowVideos.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripMenuItemShowVideos.Image = My.Resources.Resources.video
        Me.ToolStripMenuItemShowVideos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemShowVideos.Name = "ToolStripMenuItemShowVideos"
        Me.ToolStripMenuItemShowVideos.Size = New System.Drawing.Size(298, 38)
        Me.ToolStripMenuItemShowVideos.Text = "Video Theater"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(295, 6)
        '
        'StripColorToolStripMenuItem
        '
        Me.StripColorToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.StripColorToolStripMenuItem.Image = My.Resources.Resources.stripColor
        Me.StripColorToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StripColorToolStripMenuItem.Name = "StripColorToolStripMenuItem"
        Me.StripColorToolStripMenuItem.Size = New System.Drawing.Size(298, 38)
        Me.StripColorToolStripMenuItem.Text = "Select color of strip."
        '
        'ToolStripSeparator60
        '
        Me.ToolStripSeparator60.Name = "ToolStripSeparator60"
        Me.ToolStripSeparator60.Size = New System.Drawing.Size(295, 6)
        '
        'ComputerToolStripMenuItem
        '
        Me.ComputerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SleepToolStripMenuItem, Me.ToolStripSeparator50, Me.RestartToolStripMenuItem, Me.ToolStripSeparator40, Me.ShutdownToolStripMenuItem})
        Me.ComputerToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ComputerToolStripMenuItem.Image = My.Resources.Resources.computer
        Me.ComputerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ComputerToolStripMenuItem.Name = "ComputerToolStripMenuItem"
        Me.ComputerToolStripMenuItem.Size = New System.Drawing.Size(298, 38)
        Me.ComputerToolStripMenuItem.Text = "Computer ..."
        '
        'SleepToolStripMenuItem
        '
        Me.SleepToolStripMenuItem.Image = My.Resources.Resources.sleep
        Me.SleepToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SleepToolStripMenuItem.Name = "SleepToolStripMenuItem"
        Me.SleepToolStripMenuItem.Size = New System.Drawing.Size(195, 38)
        Me.SleepToolStripMenuItem.Text = "Sleep"
        '
        'ToolStripSeparator50
        '
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        Me.ToolStripSeparator50.Size = New System.Drawing.Size(192, 6)
        '
        'RestartToolStripMenuItem
        '
        Me.RestartToolStripMenuItem.Image = My.Resources.Resources.Restart1
        Me.RestartToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RestartToolStripMenuItem.Name = "RestartToolStripMenuItem"
        Me.RestartToolStripMenuItem.Size = New System.Drawing.Size(195, 38)
        Me.RestartToolStripMenuItem.Text = "Restart"
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(192, 6)
        '
        'ShutdownToolStripMenuItem
        '
        Me.ShutdownToolStripMenuItem.Image = My.Resources.Resources.ShutDown
        Me.ShutdownToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ShutdownToolStripMenuItem.Name = "ShutdownToolStripMenuItem"
        Me.ShutdownToolStripMenuItem.Size = New System.Drawing.Size(195, 38)
        Me.ShutdownToolStripMenuItem.Text = "Shutdown"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(295, 6)
        '
        'GoWorldSiteToolStripMenuItem
        '
        Me.GoWorldSiteToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.GoWorldSiteToolStripMenuItem.Image = My.Resources.Resources.EarthFromAbove32
        Me.GoWorldSiteToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GoWorldSiteToolStripMenuItem.Name = "GoWorldSiteToolStripMenuItem"
        Me.GoWorldSiteToolStripMenuItem.Size = New System.Drawing.Size(298, 38)
        Me.GoWorldSiteToolStripMenuItem.Text = "program-site.example"
        '
        'ToolStripSeparator51
        '
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        Me.ToolStripSeparator51.Size = New System.Drawing.Size(295, 6)
        '
        'ToolStripExit
        '
        Me.ToolStripExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ToolStripExit.Image = My.Resources.Resources.SquareRedX
        Me.ToolStripExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripExit.Name = "ToolStripExit"
        Me.ToolStripExit.Size = New System.Drawing.Size(298, 38)
        Me.ToolStripExit.Text = "Exit Program"
        '
        'ContextNotify
        '
        Me.ContextNotify.BackColor = System.Drawing.Color.White
        Me.ContextNotify.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextNotify.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextNotify.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowGOwindowToolStripMenuItem, Me.ToolStripSeparator4, Me.VisitWebsiteToolStripMenuItem, Me.ToolStripSeparator5, Me.contextExitProgram})
        Me.ContextNotify.Name = "ContextMyPc"
        Me.ContextNotify.Size = New System.Drawing.Size(272, 130)
        Me.ContextNotify.Text = "GO - Notification area."
        '
        'ShowGOwindowToolStripMenuItem
        '
        Me.ShowGOwindowToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowGOwindowToolStripMenuItem.Image = My.Resources.Resources.GW32icon
        Me.ShowGOwindowToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ShowGOwindowToolStripMenuItem.Name = "ShowGOwindowToolStripMenuItem"
        Me.ShowGOwindowToolStripMenuItem.Size = New System.Drawing.Size(271, 38)
        Me.ShowGOwindowToolStripMenuItem.Text = "GoWorld Program"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(268, 6)
        '
        'VisitWebsiteToolStripMenuItem
        '
        Me.VisitWebsiteToolStripMenuItem.Image = My.Resources.Resources.EarthFromAbove32
        Me.VisitWebsiteToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VisitWebsiteToolStripMenuItem.Name = "VisitWebsiteToolStripMenuItem"
        Me.VisitWebsiteToolStripMenuItem.Size = New System.Drawing.Size(271, 38)
        Me.VisitWebsiteToolStripMenuItem.Text = "program-site.example"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(268, 6)
        '
        'contextExitProgram
        '
        Me.contextExitProgram.Image = CType(resources.GetObject("contextExitProgram.Image"), System.Drawing.Image)
        Me.contextExitProgram.Name = "contextExitProgram"
        Me.contextExitProgram.Size = New System.Drawing.Size(271, 38)
        Me.contextExitProgram.Text = "Exit Program"
        '
        'lblBottom
        '
        Me.lblBottom.BackColor = System.Drawing.Color.Transparent
        Me.lblBottom.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblBottom.ForeColor = System.Drawing.Color.Transparent
        Me.lblBottom.Location = New System.Drawing.Point(0, 296)
        Me.lblBottom.Name = "lblBottom"
        Me.lblBottom.Size = New System.Drawing.Size(647, 12)
        Me.lblBottom.TabIndex = 336
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextNotify
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Go World"
        Me.NotifyIcon1.Visible = True
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ColorDialog1.FullOpen = True
        '
        'lblCustom1
        '
        Me.lblCustom1.ContextMenuStrip = Me.ContextCustomWeb1
        Me.lblCustom1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCustom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCustom1.Location = New System.Drawing.Point(29, 226)
        Me.lblCustom1.Name = "lblCustom1"
        Me.lblCustom1.Size = New System.Drawing.Size(70, 20)
        Me.lblCustom1.TabIndex = 471
        Me.lblCustom1.Text = "Web1"
        Me.lblCustom1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCustom2
        '
        Me.lblCustom2.ContextMenuStrip = Me.ContextCustomWeb2
        Me.lblCustom2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCustom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCustom2.Location = New System.Drawing.Point(105, 226)
        Me.lblCustom2.Name = "lblCustom2"
        Me.lblCustom2.Size = New System.Drawing.Size(70, 20)
        Me.lblCustom2.TabIndex = 472
        Me.lblCustom2.Text = "Web2"
        Me.lblCustom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCustom3
        '
        Me.lblCustom3.ContextMenuStrip = Me.ContextCustomWeb3
        Me.lblCustom3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCustom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCustom3.Location = New System.Drawing.Point(185, 226)
        Me.lblCustom3.Name = "lblCustom3"
        Me.lblCustom3.Size = New System.Drawing.Size(70, 20)
        Me.lblCustom3.TabIndex = 473
        Me.lblCustom3.Text = "Web3"
        Me.lblCustom3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextCustomWeb3
        '
        Me.ContextCustomWeb3.BackColor = System.Drawing.SystemColors.Control
        Me.ContextCustomWeb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextCustomWeb3.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextCustomWeb3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomWeb3})
        Me.ContextCustomWeb3.Name = "ContextMyPc"
        Me.ContextCustomWeb3.Size = New System.Drawing.Size(242, 42)
        '
        'CustomWeb3
        '
        Me.CustomWeb3.BackColor = System.Drawing.SystemColors.Control
        Me.CustomWeb3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCustom3URL, Me.ToolStripSeparator10, Me.MenuCustom3Name, Me.MenuCustom3Notes, Me.ToolStripSeparator11, Me.MenuCustom3Save, Me.ToolStripSeparator12, Me.MenuCustom3Remove})
        Me.CustomWeb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.CustomWeb3.Image = My.Resources.Resources.SquareBluePlus
        Me.CustomWeb3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomWeb3.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomWeb3.Name = "CustomWeb3"
        Me.CustomWeb3.Size = New System.Drawing.Size(241, 38)
        Me.CustomWeb3.Text = "Custom Web 3"
        '
        'MenuCustom3URL
        '
        Me.MenuCustom3URL.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom3URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom3URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom3URL.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom3URL.Name = "MenuCustom3URL"
        Me.MenuCustom3URL.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom3URL.Text = "URL"
        Me.MenuCustom3URL.ToolTipText = "no http//: @ www. "
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom3Name
        '
        Me.MenuCustom3Name.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom3Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom3Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom3Name.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom3Name.MaxLength = 6
        Me.MenuCustom3Name.Name = "MenuCustom3Name"
        Me.MenuCustom3Name.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom3Name.Text = "Short Name"
        Me.MenuCustom3Name.ToolTipText = "no more than 6 letters"
        '
        'MenuCustom3Notes
        '
        Me.MenuCustom3Notes.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom3Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom3Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom3Notes.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom3Notes.MaxLength = 32
    End Sub

End Class
