Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'MenuCustom3Notes
        '
        Me.MenuCustom3Notes.Name = "MenuCustom3Notes"
        Me.MenuCustom3Notes.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom3Notes.Text = "Notes"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom3Save
        '
        Me.MenuCustom3Save.Image = My.Resources.Resources.Drive
        Me.MenuCustom3Save.Name = "MenuCustom3Save"
        Me.MenuCustom3Save.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom3Save.Text = "Save"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom3Remove
        '
        Me.MenuCustom3Remove.Image = My.Resources.Resources.DriveX32
        Me.MenuCustom3Remove.Name = "MenuCustom3Remove"
        Me.MenuCustom3Remove.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom3Remove.Text = "Remove"
        '
        'lblCustom4
        '
        Me.lblCustom4.ContextMenuStrip = Me.ContextCustomWeb4
        Me.lblCustom4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCustom4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCustom4.Location = New System.Drawing.Point(265, 226)
        Me.lblCustom4.Name = "lblCustom4"
        Me.lblCustom4.Size = New System.Drawing.Size(70, 20)
        Me.lblCustom4.TabIndex = 474
        Me.lblCustom4.Text = "Web4"
        Me.lblCustom4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextCustomWeb4
        '
        Me.ContextCustomWeb4.BackColor = System.Drawing.SystemColors.Control
        Me.ContextCustomWeb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextCustomWeb4.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextCustomWeb4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomWeb4})
        Me.ContextCustomWeb4.Name = "ContextMyPc"
        Me.ContextCustomWeb4.Size = New System.Drawing.Size(242, 42)
        '
        'CustomWeb4
        '
        Me.CustomWeb4.BackColor = System.Drawing.SystemColors.Control
        Me.CustomWeb4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCustom4URL, Me.ToolStripSeparator14, Me.MenuCustom4Name, Me.MenuCustom4Notes, Me.ToolStripSeparator15, Me.MenuCustom4Save, Me.ToolStripSeparator16, Me.MenuCustom4Remove})
        Me.CustomWeb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.CustomWeb4.Image = My.Resources.Resources.SquareBluePlus
        Me.CustomWeb4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomWeb4.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomWeb4.Name = "CustomWeb4"
        Me.CustomWeb4.Size = New System.Drawing.Size(241, 38)
        Me.CustomWeb4.Text = "Custom Web 4"
        '
        'MenuCustom4URL
        '
        Me.MenuCustom4URL.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom4URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom4URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom4URL.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom4URL.Name = "MenuCustom4URL"
        Me.MenuCustom4URL.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom4URL.Text = "URL"
        Me.MenuCustom4URL.ToolTipText = "no http//: @ www. "
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom4Name
        '
        Me.MenuCustom4Name.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom4Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom4Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom4Name.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom4Name.MaxLength = 6
        Me.MenuCustom4Name.Name = "MenuCustom4Name"
        Me.MenuCustom4Name.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom4Name.Text = "Short Name"
        Me.MenuCustom4Name.ToolTipText = "no more than 6 letters"
        '
        'MenuCustom4Notes
        '
        Me.MenuCustom4Notes.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom4Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom4Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom4Notes.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom4Notes.MaxLength = 32
        Me.MenuCustom4Notes.Name = "MenuCustom4Notes"
        Me.MenuCustom4Notes.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom4Notes.Text = "Notes"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom4Save
        '
        Me.MenuCustom4Save.Image = My.Resources.Resources.Drive
        Me.MenuCustom4Save.Name = "MenuCustom4Save"
        Me.MenuCustom4Save.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom4Save.Text = "Save"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom4Remove
        '
        Me.MenuCustom4Remove.Image = My.Resources.Resources.DriveX32
        Me.MenuCustom4Remove.Name = "MenuCustom4Remove"
        Me.MenuCustom4Remove.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom4Remove.Text = "Remove"
        '
        'lblCustom5
        '
        Me.lblCustom5.ContextMenuStrip = Me.ContextCustomWeb5
        Me.lblCustom5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCustom5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCustom5.Location = New System.Drawing.Point(345, 226)
        Me.lblCustom5.Name = "lblCustom5"
        Me.lblCustom5.Size = New System.Drawing.Size(70, 20)
        Me.lblCustom5.TabIndex = 475
        Me.lblCustom5.Text = "Web5"
        Me.lblCustom5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextCustomWeb5
        '
        Me.ContextCustomWeb5.BackColor = System.Drawing.SystemColors.Control
        Me.ContextCustomWeb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextCustomWeb5.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextCustomWeb5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomWeb5})
        Me.ContextCustomWeb5.Name = "ContextMyPc"
        Me.ContextCustomWeb5.Size = New System.Drawing.Size(242, 42)
        '
        'CustomWeb5
        '
        Me.CustomWeb5.BackColor = System.Drawing.SystemColors.Control
        Me.CustomWeb5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCustom5URL, Me.ToolStripSeparator17, Me.MenuCustom5Name, Me.MenuCustom5Notes, Me.ToolStripSeparator18, Me.MenuCustom5Save, Me.ToolStripSeparator19, Me.MenuCustom5Remove})
        Me.CustomWeb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.CustomWeb5.Image = My.Resources.Resources.SquareBluePlus
        Me.CustomWeb5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomWeb5.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomWeb5.Name = "CustomWeb5"
        Me.CustomWeb5.Size = New System.Drawing.Size(241, 38)
        Me.CustomWeb5.Text = "Custom Web 5"
        '
        'MenuCustom5URL
        '
        Me.MenuCustom5URL.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom5URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom5URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom5URL.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom5URL.Name = "MenuCustom5URL"
        Me.MenuCustom5URL.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom5URL.Text = "URL"
        Me.MenuCustom5URL.ToolTipText = "no http//: @ www. "
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom5Name
        '
        Me.MenuCustom5Name.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom5Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom5Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom5Name.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom5Name.MaxLength = 6
        Me.MenuCustom5Name.Name = "MenuCustom5Name"
        Me.MenuCustom5Name.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom5Name.Text = "Short Name"
        Me.MenuCustom5Name.ToolTipText = "no more than 6 letters"
        '
        'MenuCustom5Notes
        '
        Me.MenuCustom5Notes.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom5Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom5Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom5Notes.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom5Notes.MaxLength = 32
        Me.MenuCustom5Notes.Name = "MenuCustom5Notes"
        Me.MenuCustom5Notes.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom5Notes.Text = "Notes"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom5Save
        '
        Me.MenuCustom5Save.Image = My.Resources.Resources.Drive
        Me.MenuCustom5Save.Name = "MenuCustom5Save"
        Me.MenuCustom5Save.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom5Save.Text = "Save"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom5Remove
        '
        Me.MenuCustom5Remove.Image = My.Resources.Resources.DriveX32
        Me.MenuCustom5Remove.Name = "MenuCustom5Remove"
        Me.MenuCustom5Remove.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom5Remove.Text = "Remove"
        '
        'lblCustom10
        '
        Me.lblCustom10.ContextMenuStrip = Me.ContextCustomWeb10
        Me.lblCustom10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCustom10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCustom10.Location = New System.Drawing.Point(345, 263)
        Me.lblCustom10.Name = "lblCustom10"
        Me.lblCustom10.Size = New System.Drawing.Size(70, 20)
        Me.lblCustom10.TabIndex = 514
        Me.lblCustom10.Text = "Web10"
        Me.lblCustom10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextCustomWeb10
        '
        Me.ContextCustomWeb10.BackColor = System.Drawing.SystemColors.Control
        Me.ContextCustomWeb10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextCustomWeb10.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextCustomWeb10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomWeb10})
        Me.ContextCustomWeb10.Name = "ContextMyPc"
        Me.ContextCustomWeb10.Size = New System.Drawing.Size(254, 42)
        '
        'CustomWeb10
        '
        Me.CustomWeb10.BackColor = System.Drawing.SystemColors.Control
        Me.CustomWeb10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCustom10URL, Me.ToolStripSeparator37, Me.MenuCustom10Name, Me.MenuCustom10Notes, Me.ToolStripSeparator38, Me.MenuCustom10Save, Me.ToolStripSeparator39, Me.MenuCustom10Remove})
        Me.CustomWeb10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.CustomWeb10.Image = My.Resources.Resources.SquareBluePlus
        Me.CustomWeb10.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomWeb10.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomWeb10.Name = "CustomWeb10"
        Me.CustomWeb10.Size = New System.Drawing.Size(253, 38)
        Me.CustomWeb10.Text = "Custom Web 10"
        '
        'MenuCustom10URL
        '
        Me.MenuCustom10URL.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom10URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom10URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom10URL.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom10URL.Name = "MenuCustom10URL"
        Me.MenuCustom10URL.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom10URL.Text = "URL"
        Me.MenuCustom10URL.ToolTipText = "no http//: @ www. "
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom10Name
        '
        Me.MenuCustom10Name.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom10Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom10Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom10Name.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom10Name.MaxLength = 6
        Me.MenuCustom10Name.Name = "MenuCustom10Name"
        Me.MenuCustom10Name.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom10Name.Text = "Short Name"
        Me.MenuCustom10Name.ToolTipText = "no more than 6 letters"
        '
        'MenuCustom10Notes
        '
        Me.MenuCustom10Notes.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom10Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom10Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom10Notes.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom10Notes.MaxLength = 32
        Me.MenuCustom10Notes.Name = "MenuCustom10Notes"
        Me.MenuCustom10Notes.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom10Notes.Text = "Notes"
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom10Save
        '
        Me.MenuCustom10Save.Image = My.Resources.Resources.Drive
        Me.MenuCustom10Save.Name = "MenuCustom10Save"
        Me.MenuCustom10Save.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom10Save.Text = "Save"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom10Remove
        '
        Me.MenuCustom10Remove.Image = My.Resources.Resources.DriveX32
        Me.MenuCustom10Remove.Name = "MenuCustom10Remove"
        Me.MenuCustom10Remove.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom10Remove.Text = "Remove"
        '
        'lblCustom9
        '
        Me.lblCustom9.ContextMenuStrip = Me.ContextCustomWeb9
        Me.lblCustom9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCustom9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCustom9.Location = New System.Drawing.Point(265, 263)
        Me.lblCustom9.Name = "lblCustom9"
        Me.lblCustom9.Size = New System.Drawing.Size(70, 20)
        Me.lblCustom9.TabIndex = 513
        Me.lblCustom9.Text = "Web9"
        Me.lblCustom9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextCustomWeb9
        '
        Me.ContextCustomWeb9.BackColor = System.Drawing.SystemColors.Control
        Me.ContextCustomWeb9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextCustomWeb9.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextCustomWeb9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomWeb9})
        Me.ContextCustomWeb9.Name = "ContextMyPc"
        Me.ContextCustomWeb9.Size = New System.Drawing.Size(242, 42)
        '
        'CustomWeb9
        '
        Me.CustomWeb9.BackColor = System.Drawing.SystemColors.Control
        Me.CustomWeb9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCustom9URL, Me.ToolStripSeparator34, Me.MenuCustom9Name, Me.MenuCustom9Notes, Me.ToolStripSeparator35, Me.MenuCustom9Save, Me.ToolStripSeparator36, Me.MenuCustom9Remove})
        Me.CustomWeb9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.CustomWeb9.Image = My.Resources.Resources.SquareBluePlus
        Me.CustomWeb9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomWeb9.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomWeb9.Name = "CustomWeb9"
        Me.CustomWeb9.Size = New System.Drawing.Size(241, 38)
        Me.CustomWeb9.Text = "Custom Web 9"
        '
        'MenuCustom9URL
        '
        Me.MenuCustom9URL.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom9URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom9URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom9URL.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom9URL.Name = "MenuCustom9URL"
        Me.MenuCustom9URL.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom9URL.Text = "URL"
        Me.MenuCustom9URL.ToolTipText = "no http//: @ www. "
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom9Name
        '
        Me.MenuCustom9Name.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom9Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom9Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom9Name.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom9Name.MaxLength = 6
        Me.MenuCustom9Name.Name = "MenuCustom9Name"
        Me.MenuCustom9Name.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom9Name.Text = "Short Name"
        Me.MenuCustom9Name.ToolTipText = "no more than 6 letters"
        '
        'MenuCustom9Notes
        '
        Me.MenuCustom9Notes.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom9Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom9Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom9Notes.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom9Notes.MaxLength = 32
        Me.MenuCustom9Notes.Name = "MenuCustom9Notes"
        Me.MenuCustom9Notes.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom9Notes.Text = "Notes"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom9Save
        '
        Me.MenuCustom9Save.Image = My.Resources.Resources.Drive
        Me.MenuCustom9Save.Name = "MenuCustom9Save"
        Me.MenuCustom9Save.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom9Save.Text = "Save"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom9Remove
        '
        Me.MenuCustom9Remove.Image = My.Resources.Resources.DriveX32
        Me.MenuCustom9Remove.Name = "MenuCustom9Remove"
        Me.MenuCustom9Remove.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom9Remove.Text = "Remove"
        '
        'lblCustom8
        '
        Me.lblCustom8.ContextMenuStrip = Me.ContextCustomWeb8
        Me.lblCustom8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCustom8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCustom8.Location = New System.Drawing.Point(185, 263)
        Me.lblCustom8.Name = "lblCustom8"
        Me.lblCustom8.Size = New System.Drawing.Size(70, 20)
        Me.lblCustom8.TabIndex = 512
        Me.lblCustom8.Text = "Web8"
        Me.lblCustom8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextCustomWeb8
        '
        Me.ContextCustomWeb8.BackColor = System.Drawing.SystemColors.Control
        Me.ContextCustomWeb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextCustomWeb8.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextCustomWeb8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomWeb8})
        Me.ContextCustomWeb8.Name = "ContextMyPc"
        Me.ContextCustomWeb8.Size = New System.Drawing.Size(242, 42)
        '
        'CustomWeb8
        '
        Me.CustomWeb8.BackColor = System.Drawing.SystemColors.Control
        Me.CustomWeb8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCustom8URL, Me.ToolStripSeparator31, Me.MenuCustom8Name, Me.MenuCustom8Notes, Me.ToolStripSeparator32, Me.MenuCustom8Save, Me.ToolStripSeparator33, Me.MenuCustom8Remove})
        Me.CustomWeb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.CustomWeb8.Image = My.Resources.Resources.SquareBluePlus
        Me.CustomWeb8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomWeb8.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomWeb8.Name = "CustomWeb8"
        Me.CustomWeb8.Size = New System.Drawing.Size(241, 38)
        Me.CustomWeb8.Text = "Custom Web 8"
        '
        'MenuCustom8URL
        '
        Me.MenuCustom8URL.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom8URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom8URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom8URL.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom8URL.Name = "MenuCustom8URL"
        Me.MenuCustom8URL.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom8URL.Text = "URL"
        Me.MenuCustom8URL.ToolTipText = "no http//: @ www. "
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom8Name
        '
        Me.MenuCustom8Name.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom8Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom8Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom8Name.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom8Name.MaxLength = 6
        Me.MenuCustom8Name.Name = "MenuCustom8Name"
        Me.MenuCustom8Name.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom8Name.Text = "Short Name"
        Me.MenuCustom8Name.ToolTipText = "no more than 6 letters"
        '
        'MenuCustom8Notes
        '
        Me.MenuCustom8Notes.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom8Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom8Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom8Notes.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom8Notes.MaxLength = 32
        Me.MenuCustom8Notes.Name = "MenuCustom8Notes"
        Me.MenuCustom8Notes.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom8Notes.Text = "Notes"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom8Save
        '
        Me.MenuCustom8Save.Image = My.Resources.Resources.Drive
        Me.MenuCustom8Save.Name = "MenuCustom8Save"
        Me.MenuCustom8Save.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom8Save.Text = "Save"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom8Remove
        '
        Me.MenuCustom8Remove.Image = My.Resources.Resources.DriveX32
        Me.MenuCustom8Remove.Name = "MenuCustom8Remove"
        Me.MenuCustom8Remove.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom8Remove.Text = "Remove"
        '
        'lblCustom7
        '
        Me.lblCustom7.ContextMenuStrip = Me.ContextCustomWeb7
        Me.lblCustom7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCustom7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCustom7.Location = New System.Drawing.Point(105, 263)
        Me.lblCustom7.Name = "lblCustom7"
        Me.lblCustom7.Size = New System.Drawing.Size(70, 20)
        Me.lblCustom7.TabIndex = 511
        Me.lblCustom7.Text = "Web7"
        Me.lblCustom7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextCustomWeb7
        '
        Me.ContextCustomWeb7.BackColor = System.Drawing.SystemColors.Control
        Me.ContextCustomWeb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextCustomWeb7.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextCustomWeb7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomWeb7})
        Me.ContextCustomWeb7.Name = "ContextMyPc"
        Me.ContextCustomWeb7.Size = New System.Drawing.Size(242, 42)
        '
        'CustomWeb7
        '
        Me.CustomWeb7.BackColor = System.Drawing.SystemColors.Control
        Me.CustomWeb7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCustom7URL, Me.ToolStripSeparator28, Me.MenuCustom7Name, Me.MenuCustom7Notes, Me.ToolStripSeparator29, Me.MenuCustom7Save, Me.ToolStripSeparator30, Me.MenuCustom7Remove})
        Me.CustomWeb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.CustomWeb7.Image = My.Resources.Resources.SquareBluePlus
        Me.CustomWeb7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomWeb7.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomWeb7.Name = "CustomWeb7"
        Me.CustomWeb7.Size = New System.Drawing.Size(241, 38)
        Me.CustomWeb7.Text = "Custom Web 7"
        '
        'MenuCustom7URL
        '
        Me.MenuCustom7URL.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom7URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom7URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom7URL.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom7URL.Name = "MenuCustom7URL"
        Me.MenuCustom7URL.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom7URL.Text = "URL"
        Me.MenuCustom7URL.ToolTipText = "no http//: @ www. "
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom7Name
        '
        Me.MenuCustom7Name.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom7Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom7Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom7Name.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom7Name.MaxLength = 6
        Me.MenuCustom7Name.Name = "MenuCustom7Name"
        Me.MenuCustom7Name.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom7Name.Text = "Short Name"
        Me.MenuCustom7Name.ToolTipText = "no more than 6 letters"
        '
        'MenuCustom7Notes
        '
        Me.MenuCustom7Notes.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom7Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom7Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom7Notes.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom7Notes.MaxLength = 32
        Me.MenuCustom7Notes.Name = "MenuCustom7Notes"
        Me.MenuCustom7Notes.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom7Notes.Text = "Notes"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom7Save
        '
        Me.MenuCustom7Save.Image = My.Resources.Resources.Drive
        Me.MenuCustom7Save.Name = "MenuCustom7Save"
        Me.MenuCustom7Save.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom7Save.Text = "Save"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom7Remove
        '
        Me.MenuCustom7Remove.Image = My.Resources.Resources.DriveX32
        Me.MenuCustom7Remove.Name = "MenuCustom7Remove"
        Me.MenuCustom7Remove.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom7Remove.Text = "Remove"
        '
        'lblCustom6
        '
        Me.lblCustom6.ContextMenuStrip = Me.ContextCustomWeb6
        Me.lblCustom6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCustom6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCustom6.Location = New System.Drawing.Point(29, 263)
        Me.lblCustom6.Name = "lblCustom6"
        Me.lblCustom6.Size = New System.Drawing.Size(70, 20)
        Me.lblCustom6.TabIndex = 510
        Me.lblCustom6.Text = "Web6"
        Me.lblCustom6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContextCustomWeb6
        '
        Me.ContextCustomWeb6.BackColor = System.Drawing.SystemColors.Control
        Me.ContextCustomWeb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextCustomWeb6.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextCustomWeb6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomWeb6})
        Me.ContextCustomWeb6.Name = "ContextMyPc"
        Me.ContextCustomWeb6.Size = New System.Drawing.Size(242, 42)
        '
        'CustomWeb6
        '
        Me.CustomWeb6.BackColor = System.Drawing.SystemColors.Control
        Me.CustomWeb6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCustom6URL, Me.ToolStripSeparator20, Me.MenuCustom6Name, Me.MenuCustom6Notes, Me.ToolStripSeparator21, Me.MenuCustom6Save, Me.ToolStripSeparator22, Me.MenuCustom6Remove})
        Me.CustomWeb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.CustomWeb6.Image = My.Resources.Resources.SquareBluePlus
        Me.CustomWeb6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomWeb6.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomWeb6.Name = "CustomWeb6"
        Me.CustomWeb6.Size = New System.Drawing.Size(241, 38)
        Me.CustomWeb6.Text = "Custom Web 6"
        '
        'MenuCustom6URL
        '
        Me.MenuCustom6URL.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom6URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom6URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom6URL.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom6URL.Name = "MenuCustom6URL"
        Me.MenuCustom6URL.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom6URL.Text = "URL"
        Me.MenuCustom6URL.ToolTipText = "no http//: @ www. "
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom6Name
        '
        Me.MenuCustom6Name.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom6Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom6Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom6Name.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom6Name.MaxLength = 6
        Me.MenuCustom6Name.Name = "MenuCustom6Name"
        Me.MenuCustom6Name.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom6Name.Text = "Short Name"
        Me.MenuCustom6Name.ToolTipText = "no more than 6 letters"
        '
        'MenuCustom6Notes
        '
        Me.MenuCustom6Notes.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCustom6Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenuCustom6Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MenuCustom6Notes.ForeColor = System.Drawing.Color.Gray
        Me.MenuCustom6Notes.MaxLength = 32
        Me.MenuCustom6Notes.Name = "MenuCustom6Notes"
        Me.MenuCustom6Notes.Size = New System.Drawing.Size(277, 31)
        Me.MenuCustom6Notes.Text = "Notes"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom6Save
        '
        Me.MenuCustom6Save.Image = My.Resources.Resources.Drive
        Me.MenuCustom6Save.Name = "MenuCustom6Save"
        Me.MenuCustom6Save.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom6Save.Text = "Save"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(350, 6)
        '
        'MenuCustom6Remove
        '
        Me.MenuCustom6Remove.Image = My.Resources.Resources.DriveX32
        Me.MenuCustom6Remove.Name = "MenuCustom6Remove"
        Me.MenuCustom6Remove.Size = New System.Drawing.Size(353, 38)
        Me.MenuCustom6Remove.Text = "Remove"
        '
        'lblDetected
        '
        Me.lblDetected.BackColor = System.Drawing.Color.Yellow
        Me.lblDetected.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDetected.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetected.ForeColor = System.Drawing.Color.White
        Me.lblDetected.Location = New System.Drawing.Point(495, 26)
        Me.lblDetected.Name = "lblDetected"
        Me.lblDetected.Size = New System.Drawing.Size(20, 10)
        Me.lblDetected.TabIndex = 517
        Me.lblDetected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuietSpeaking
        '
        Me.lblQuietSpeaking.BackColor = System.Drawing.Color.Transparent
        Me.lblQuietSpeaking.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQuietSpeaking.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblQuietSpeaking.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblQuietSpeaking.Location = New System.Drawing.Point(520, 94)
        Me.lblQuietSpeaking.Name = "lblQuietSpeaking"
        Me.lblQuietSpeaking.Size = New System.Drawing.Size(112, 16)
        Me.lblQuietSpeaking.TabIndex = 519
        Me.lblQuietSpeaking.Text = "Quiet speaking"
        Me.lblQuietSpeaking.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQuietMusic
        '
        Me.lblQuietMusic.BackColor = System.Drawing.Color.Transparent
        Me.lblQuietMusic.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQuietMusic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblQuietMusic.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblQuietMusic.Location = New System.Drawing.Point(520, 126)
        Me.lblQuietMusic.Name = "lblQuietMusic"
        Me.lblQuietMusic.Size = New System.Drawing.Size(112, 16)
        Me.lblQuietMusic.TabIndex = 559
        Me.lblQuietMusic.Text = "Quiet music"
        Me.lblQuietMusic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.lblVersion.Location = New System.Drawing.Point(545, 270)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(40, 13)
        Me.lblVersion.TabIndex = 572
        Me.lblVersion.Text = "v 1.0.0"
        '
        'ContextMenuMyMail
        '
        Me.ContextMenuMyMail.BackColor = System.Drawing.SystemColors.Control
        Me.ContextMenuMyMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextMenuMyMail.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ContextMenuMyMail.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowitworksMailToolStripMenuItem, Me.ToolStripSeparator61, Me.AOLMailToolStripMenuItem, Me.GoogleMailGmailToolStripMenuItem, Me.MicrosoftMailOutlookToolStripMenuItem, Me.YahooMailToolStripMenuItem, Me.ToolStripSeparator43, Me.MyMailCustomToolStripMenuItem})
        Me.ContextMenuMyMail.Name = "ContextMyPc"
        Me.ContextMenuMyMail.Size = New System.Drawing.Size(333, 244)
        '
        'HowitworksMailToolStripMenuItem
        '
        Me.HowitworksMailToolStripMenuItem.Image = My.Resources.Resources.mailBox656678
        Me.HowitworksMailToolStripMenuItem.Name = "HowitworksMailToolStripMenuItem"
        Me.HowitworksMailToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.HowitworksMailToolStripMenuItem.Text = "How does it work. (click)"
        '
        'ToolStripSeparator61
        '
        Me.ToolStripSeparator61.Name = "ToolStripSeparator61"
        Me.ToolStripSeparator61.Size = New System.Drawing.Size(329, 6)
        '
        'AOLMailToolStripMenuItem
        '
        Me.AOLMailToolStripMenuItem.Image = My.Resources.Resources.aolMail32
        Me.AOLMailToolStripMenuItem.Name = "AOLMailToolStripMenuItem"
        Me.AOLMailToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.AOLMailToolStripMenuItem.Text = "AOL Mail"
        '
        'GoogleMailGmailToolStripMenuItem
        '
        Me.GoogleMailGmailToolStripMenuItem.Image = My.Resources.Resources.Gmail32
        Me.GoogleMailGmailToolStripMenuItem.Name = "GoogleMailGmailToolStripMenuItem"
        Me.GoogleMailGmailToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.GoogleMailGmailToolStripMenuItem.Text = "Google Mail (Gmail)"
        '
        'MicrosoftMailOutlookToolStripMenuItem
        '
        Me.MicrosoftMailOutlookToolStripMenuItem.Image = My.Resources.Resources.MSmail32
        Me.MicrosoftMailOutlookToolStripMenuItem.Name = "MicrosoftMailOutlookToolStripMenuItem"
        Me.MicrosoftMailOutlookToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.MicrosoftMailOutlookToolStripMenuItem.Text = "Microsoft Mail (Outlook)"
        '
        'YahooMailToolStripMenuItem
        '
        Me.YahooMailToolStripMenuItem.Image = My.Resources.Resources.YahooMail32
        Me.YahooMailToolStripMenuItem.Name = "YahooMailToolStripMenuItem"
        Me.YahooMailToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.YahooMailToolStripMenuItem.Text = "Yahoo Mail"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(329, 6)
        '
        'MyMailCustomToolStripMenuItem
        '
        Me.MyMailCustomToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.MyMailCustomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextMyMailURL, Me.ToolStripSeparator23, Me.ContextMailSave, Me.ToolStripSeparator44, Me.ContextMailRemove})
        Me.MyMailCustomToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.MyMailCustomToolStripMenuItem.Image = My.Resources.Resources.mailBox656678
        Me.MyMailCustomToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MyMailCustomToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MyMailCustomToolStripMenuItem.Name = "MyMailCustomToolStripMenuItem"
        Me.MyMailCustomToolStripMenuItem.Size = New System.Drawing.Size(332, 38)
        Me.MyMailCustomToolStripMenuItem.Text = "MyMail (Custom)"
        '
        'ContextMyMailURL
        '
        Me.ContextMyMailURL.BackColor = System.Drawing.SystemColors.Control
        Me.ContextMyMailURL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContextMyMailURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.ContextMyMailURL.ForeColor = System.Drawing.Color.Black
        Me.ContextMyMailURL.Name = "ContextMyMailURL"
        Me.ContextMyMailURL.Size = New System.Drawing.Size(300, 31)
        Me.ContextMyMailURL.Text = "MyMail URL (no www or http)"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(373, 6)
        '
        'ContextMailSave
        '
        Me.ContextMailSave.Image = My.Resources.Resources.Drive
        Me.ContextMailSave.Name = "ContextMailSave"
        Me.ContextMailSave.Size = New System.Drawing.Size(376, 38)
        Me.ContextMailSave.Text = "Save"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(373, 6)
        '
        'ContextMailRemove
        '
        Me.ContextMailRemove.Image = My.Resources.Resources.DriveX32
        Me.ContextMailRemove.Name = "ContextMailRemove"
        Me.ContextMailRemove.Size = New System.Drawing.Size(376, 38)
        Me.ContextMailRemove.Text = "Remove"
        '
        'ListenTimer
        '
        Me.ListenTimer.Interval = 5000
        '
        'ClearTextTimer
        '
        Me.ClearTextTimer.Interval = 12000
        '
        'lblBlueBar
        '
        Me.lblBlueBar.BackColor = System.Drawing.Color.Green
        Me.lblBlueBar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBlueBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlueBar.ForeColor = System.Drawing.Color.White
        Me.lblBlueBar.Location = New System.Drawing.Point(0, 64)
        Me.lblBlueBar.Name = "lblBlueBar"
        Me.lblBlueBar.Size = New System.Drawing.Size(647, 8)
        Me.lblBlueBar.TabIndex = 620
        Me.lblBlueBar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCatSeparatorUSA
        '
        Me.lblCatSeparatorUSA.BackColor = System.Drawing.Color.Black
        Me.lblCatSeparatorUSA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCatSeparatorUSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCatSeparatorUSA.ForeColor = System.Drawing.Color.White
        Me.lblCatSeparatorUSA.Location = New System.Drawing.Point(143, 508)
        Me.lblCatSeparatorUSA.Name = "lblCatSeparatorUSA"
        Me.lblCatSeparatorUSA.Size = New System.Drawing.Size(3, 40)
        Me.lblCatSeparatorUSA.TabIndex = 622
        Me.lblCatSeparatorUSA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMyPC
        '
        Me.lblMyPC.AutoSize = True
        Me.lblMyPC.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.lblMyPC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMyPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyPC.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMyPC.Location = New System.Drawing.Point(135, 46)
        Me.lblMyPC.Name = "lblMyPC"
        Me.lblMyPC.Size = New System.Drawing.Size(44, 16)
        Me.lblMyPC.TabIndex = 625
        Me.lblMyPC.Text = "MyPC"
        Me.lblMyPC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMyPC.Visible = False
        '
        'lblDownloaders
        '
        Me.lblDownloaders.AutoSize = True
        Me.lblDownloaders.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.lblDownloaders.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDownloaders.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloaders.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblDownloaders.Location = New System.Drawing.Point(177, 46)
        Me.lblDownloaders.Name = "lblDownloaders"
        Me.lblDownloaders.Size = New System.Drawing.Size(88, 16)
        Me.lblDownloaders.TabIndex = 626
        Me.lblDownloaders.Text = "Downloaders"
        Me.lblDownloaders.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDownloaders.Visible = False
        '
        'lblMyNotes
        '
        Me.lblMyNotes.AutoSize = True
        Me.lblMyNotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.lblMyNotes.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMyNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyNotes.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMyNotes.Location = New System.Drawing.Point(338, 46)
        Me.lblMyNotes.Name = "lblMyNotes"
        Me.lblMyNotes.Size = New System.Drawing.Size(62, 16)
        Me.lblMyNotes.TabIndex = 627
        Me.lblMyNotes.Text = "MyNotes"
        Me.lblMyNotes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMyNotes.Visible = False
        '
        'lblREad2Me
        '
        Me.lblREad2Me.AutoSize = True
        Me.lblREad2Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.lblREad2Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblREad2Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblREad2Me.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblREad2Me.Location = New System.Drawing.Point(391, 46)
        Me.lblREad2Me.Name = "lblREad2Me"
        Me.lblREad2Me.Size = New System.Drawing.Size(68, 16)
        Me.lblREad2Me.TabIndex = 628
        Me.lblREad2Me.Text = "Read2Me"
        Me.lblREad2Me.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblREad2Me.Visible = False
        '
        'lblSpeech
        '
        Me.lblSpeech.AutoSize = True
        Me.lblSpeech.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.lblSpeech.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpeech.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeech.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblSpeech.Location = New System.Drawing.Point(449, 46)
        Me.lblSpeech.Name = "lblSpeech"
        Me.lblSpeech.Size = New System.Drawing.Size(55, 16)
        Me.lblSpeech.TabIndex = 629
        Me.lblSpeech.Text = "Speech"
        Me.lblSpeech.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSpeech.Visible = False
        '
        'lblMyTools
        '
        Me.lblMyTools.AutoSize = True
        Me.lblMyTools.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.lblMyTools.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMyTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyTools.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMyTools.Location = New System.Drawing.Point(578, 46)
        Me.lblMyTools.Name = "lblMyTools"
        Me.lblMyTools.Size = New System.Drawing.Size(61, 16)
        Me.lblMyTools.TabIndex = 630
        Me.lblMyTools.Text = "MyTools"
        Me.lblMyTools.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMyTools.Visible = False
        '
        'lblMyMail
        '
        Me.lblMyMail.AutoSize = True
        Me.lblMyMail.BackColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.lblMyMail.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMyMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyMail.ForeColor = System.Drawing.Color.Black
        Me.lblMyMail.Location = New System.Drawing.Point(445, 265)
        Me.lblMyMail.Name = "lblMyMail"
        Me.lblMyMail.Size = New System.Drawing.Size(51, 16)
        Me.lblMyMail.TabIndex = 631
        Me.lblMyMail.Text = "MyMail"
        Me.lblMyMail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMyMail.Visible = False
        '
        'PicBanksUSA
        '
        Me.PicBanksUSA.BackColor = System.Drawing.Color.Transparent
        Me.PicBanksUSA.ContextMenuStrip = Me.ContextBanksUSA
        Me.PicBanksUSA.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
