<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Videos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Videos))
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnGoWorld = New System.Windows.Forms.Button()
        Me.btnSearching = New System.Windows.Forms.Button()
        Me.btnNavigation = New System.Windows.Forms.Button()
        Me.btnSpeech = New System.Windows.Forms.Button()
        Me.btnDownloaders = New System.Windows.Forms.Button()
        Me.btnQuickLaunch = New System.Windows.Forms.Button()
        Me.btnMyNotes = New System.Windows.Forms.Button()
        Me.lblSilent = New System.Windows.Forms.Label()
        Me.lblSeconds = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(9, 12)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(640, 480)
        Me.AxWindowsMediaPlayer1.TabIndex = 349
        Me.AxWindowsMediaPlayer1.TabStop = False
        '
        'btnGoWorld
        '
        Me.btnGoWorld.AutoSize = True
        Me.btnGoWorld.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnGoWorld.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnGoWorld.FlatAppearance.BorderSize = 0
        Me.btnGoWorld.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGoWorld.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnGoWorld.Image = My.Resources.Resources.earth321
        Me.btnGoWorld.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGoWorld.Location = New System.Drawing.Point(9, 542)
        Me.btnGoWorld.Name = "btnGoWorld"
        Me.btnGoWorld.Size = New System.Drawing.Size(207, 38)
        Me.btnGoWorld.TabIndex = 360
        Me.btnGoWorld.TabStop = False
        Me.btnGoWorld.Text = "            GoWorld"
        Me.btnGoWorld.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnGoWorld, "< 1 minute")
        Me.btnGoWorld.UseVisualStyleBackColor = False
        '
        'btnSearching
        '
        Me.btnSearching.AutoSize = True
        Me.btnSearching.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSearching.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSearching.FlatAppearance.BorderSize = 0
        Me.btnSearching.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearching.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnSearching.Image = CType(resources.GetObject("btnSearching.Image"), System.Drawing.Image)
        Me.btnSearching.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSearching.Location = New System.Drawing.Point(9, 586)
        Me.btnSearching.Name = "btnSearching"
        Me.btnSearching.Size = New System.Drawing.Size(207, 38)
        Me.btnSearching.TabIndex = 348
        Me.btnSearching.TabStop = False
        Me.btnSearching.Text = "            Research"
        Me.btnSearching.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnSearching, "Pythagorean Theorem (e.g.)")
        Me.btnSearching.UseVisualStyleBackColor = False
        '
        'btnNavigation
        '
        Me.btnNavigation.AutoSize = True
        Me.btnNavigation.BackColor = System.Drawing.Color.Black
        Me.btnNavigation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnNavigation.FlatAppearance.BorderSize = 0
        Me.btnNavigation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNavigation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnNavigation.ForeColor = System.Drawing.Color.White
        Me.btnNavigation.Image = My.Resources.Resources.navigate32x32
        Me.btnNavigation.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNavigation.Location = New System.Drawing.Point(9, 498)
        Me.btnNavigation.Name = "btnNavigation"
        Me.btnNavigation.Size = New System.Drawing.Size(208, 38)
        Me.btnNavigation.TabIndex = 345
        Me.btnNavigation.TabStop = False
        Me.btnNavigation.Text = "         Show/Hide"
        Me.btnNavigation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnNavigation, "Very Important")
        Me.btnNavigation.UseVisualStyleBackColor = False
        '
        'btnSpeech
        '
        Me.btnSpeech.AutoSize = True
        Me.btnSpeech.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSpeech.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSpeech.FlatAppearance.BorderSize = 0
        Me.btnSpeech.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpeech.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnSpeech.ForeColor = System.Drawing.Color.Black
        Me.btnSpeech.Image = My.Resources.Resources.mic
        Me.btnSpeech.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSpeech.Location = New System.Drawing.Point(442, 542)
        Me.btnSpeech.Name = "btnSpeech"
        Me.btnSpeech.Size = New System.Drawing.Size(207, 38)
        Me.btnSpeech.TabIndex = 361
        Me.btnSpeech.TabStop = False
        Me.btnSpeech.Text = "           Speech"
        Me.btnSpeech.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnSpeech, "Voice Commands")
        Me.btnSpeech.UseVisualStyleBackColor = False
        '
        'btnDownloaders
        '
        Me.btnDownloaders.AutoSize = True
        Me.btnDownloaders.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDownloaders.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnDownloaders.FlatAppearance.BorderSize = 0
        Me.btnDownloaders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDownloaders.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnDownloaders.ForeColor = System.Drawing.Color.White
        Me.btnDownloaders.Image = My.Resources.Resources.Ummy32
        Me.btnDownloaders.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDownloaders.Location = New System.Drawing.Point(442, 586)
        Me.btnDownloaders.Name = "btnDownloaders"
        Me.btnDownloaders.Size = New System.Drawing.Size(207, 38)
        Me.btnDownloaders.TabIndex = 357
        Me.btnDownloaders.TabStop = False
        Me.btnDownloaders.Text = "         Downloaders"
        Me.btnDownloaders.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnDownloaders, "Video Downloaders")
        Me.btnDownloaders.UseVisualStyleBackColor = False
        '
        'btnQuickLaunch
        '
        Me.btnQuickLaunch.AutoSize = True
        Me.btnQuickLaunch.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuickLaunch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnQuickLaunch.FlatAppearance.BorderSize = 0
        Me.btnQuickLaunch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQuickLaunch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnQuickLaunch.ForeColor = System.Drawing.Color.Black
        Me.btnQuickLaunch.Image = My.Resources.Resources.rocket32x32
        Me.btnQuickLaunch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuickLaunch.Location = New System.Drawing.Point(226, 542)
        Me.btnQuickLaunch.Name = "btnQuickLaunch"
        Me.btnQuickLaunch.Size = New System.Drawing.Size(207, 38)
        Me.btnQuickLaunch.TabIndex = 347
        Me.btnQuickLaunch.TabStop = False
        Me.btnQuickLaunch.Text = "         Quick Launch"
        Me.btnQuickLaunch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnQuickLaunch, "10 Custom Web Sites")
        Me.btnQuickLaunch.UseVisualStyleBackColor = False
        '
        'btnMyNotes
        '
        Me.btnMyNotes.AutoSize = True
        Me.btnMyNotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMyNotes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnMyNotes.FlatAppearance.BorderSize = 0
        Me.btnMyNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMyNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnMyNotes.Image = My.Resources.Resources.NotesIcon32
        Me.btnMyNotes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMyNotes.Location = New System.Drawing.Point(226, 586)
        Me.btnMyNotes.Name = "btnMyNotes"
        Me.btnMyNotes.Size = New System.Drawing.Size(207, 38)
        Me.btnMyNotes.TabIndex = 346
        Me.btnMyNotes.TabStop = False
        Me.btnMyNotes.Text = "           My Notes"
        Me.btnMyNotes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnMyNotes, "Personal Data and Web Launcher")
        Me.btnMyNotes.UseVisualStyleBackColor = False
        '
        'lblSilent
        '
        Me.lblSilent.AutoSize = True
        Me.lblSilent.BackColor = System.Drawing.Color.Black
        Me.lblSilent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSilent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSilent.ForeColor = System.Drawing.Color.Gray
        Me.lblSilent.Location = New System.Drawing.Point(217, 196)
        Me.lblSilent.Name = "lblSilent"
        Me.lblSilent.Size = New System.Drawing.Size(217, 20)
        Me.lblSilent.TabIndex = 358
        Me.lblSilent.Text = "Pause each video as needed."
        '
        'lblSeconds
        '
        Me.lblSeconds.AutoSize = True
        Me.lblSeconds.BackColor = System.Drawing.Color.Black
        Me.lblSeconds.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeconds.ForeColor = System.Drawing.Color.Gray
        Me.lblSeconds.Location = New System.Drawing.Point(243, 251)
        Me.lblSeconds.Name = "lblSeconds"
        Me.lblSeconds.Size = New System.Drawing.Size(165, 20)
        Me.lblSeconds.TabIndex = 359
        Me.lblSeconds.Text = "20 - 80 seconds each."
        '
        'btnClose
        '
        Me.btnClose.AutoSize = True
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnClose.ForeColor = System.Drawing.Color.Gray
        Me.btnClose.Location = New System.Drawing.Point(310, 500)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(254, 34)
        Me.btnClose.TabIndex = 362
        Me.btnClose.TabStop = False
        Me.btnClose.Text = "Close Video Player Window"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Videos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(658, 636)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSpeech)
        Me.Controls.Add(Me.btnGoWorld)
        Me.Controls.Add(Me.lblSeconds)
        Me.Controls.Add(Me.btnDownloaders)
        Me.Controls.Add(Me.btnSearching)
        Me.Controls.Add(Me.btnQuickLaunch)
        Me.Controls.Add(Me.btnMyNotes)
        Me.Controls.Add(Me.btnNavigation)
        Me.Controls.Add(Me.lblSilent)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Videos"
        Me.Text = "GO Videos"
        Me.TopMost = True
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSearching As System.Windows.Forms.Button
    Friend WithEvents btnQuickLaunch As System.Windows.Forms.Button
    Friend WithEvents btnMyNotes As System.Windows.Forms.Button
    Friend WithEvents btnNavigation As System.Windows.Forms.Button
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblSilent As System.Windows.Forms.Label
    Friend WithEvents btnDownloaders As System.Windows.Forms.Button
    Friend WithEvents lblSeconds As System.Windows.Forms.Label
    Friend WithEvents btnGoWorld As System.Windows.Forms.Button
    Friend WithEvents btnSpeech As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
