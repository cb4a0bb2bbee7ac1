<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Notes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Notes))
        Me.TextBoxMyNotes = New System.Windows.Forms.TextBox()
        Me.btnQM = New System.Windows.Forms.Button()
        Me.btnGOURL = New System.Windows.Forms.Button()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.PicSpeaker = New System.Windows.Forms.PictureBox()
        Me.picDrive = New System.Windows.Forms.PictureBox()
        Me.btnHide2 = New System.Windows.Forms.Button()
        Me.lblEncrypt = New System.Windows.Forms.Label()
        Me.lblREad2Me = New System.Windows.Forms.Label()
        Me.lblBackupResstore = New System.Windows.Forms.Label()
        CType(Me.PicSpeaker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDrive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxMyNotes
        '
        Me.TextBoxMyNotes.BackColor = System.Drawing.Color.White
        Me.TextBoxMyNotes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMyNotes.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBoxMyNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.TextBoxMyNotes.Location = New System.Drawing.Point(22, 106)
        Me.TextBoxMyNotes.Multiline = True
        Me.TextBoxMyNotes.Name = "TextBoxMyNotes"
        Me.TextBoxMyNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMyNotes.Size = New System.Drawing.Size(491, 442)
        Me.TextBoxMyNotes.TabIndex = 0
        Me.TextBoxMyNotes.Text = resources.GetString("TextBoxMyNotes.Text")
        '
        'btnQM
        '
        Me.btnQM.AutoSize = True
        Me.btnQM.BackColor = System.Drawing.Color.Transparent
        Me.btnQM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQM.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnQM.FlatAppearance.BorderSize = 0
        Me.btnQM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnQM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnQM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnQM.Location = New System.Drawing.Point(480, 13)
        Me.btnQM.Name = "btnQM"
        Me.btnQM.Size = New System.Drawing.Size(35, 35)
        Me.btnQM.TabIndex = 339
        Me.btnQM.TabStop = False
        Me.btnQM.Text = "?"
        Me.btnQM.UseVisualStyleBackColor = False
        '
        'btnGOURL
        '
        Me.btnGOURL.AutoSize = True
        Me.btnGOURL.BackColor = System.Drawing.Color.Green
        Me.btnGOURL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnGOURL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGOURL.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.btnGOURL.FlatAppearance.BorderSize = 0
        Me.btnGOURL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnGOURL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.btnGOURL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGOURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGOURL.ForeColor = System.Drawing.Color.Black
        Me.btnGOURL.Location = New System.Drawing.Point(22, 54)
        Me.btnGOURL.Name = "btnGOURL"
        Me.btnGOURL.Size = New System.Drawing.Size(91, 34)
        Me.btnGOURL.TabIndex = 1
        Me.btnGOURL.Text = "GO URL"
        Me.btnGOURL.UseVisualStyleBackColor = False
        '
        'txtURL
        '
        Me.txtURL.BackColor = System.Drawing.Color.DarkGray
        Me.txtURL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtURL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtURL.ForeColor = System.Drawing.Color.Black
        Me.txtURL.Location = New System.Drawing.Point(119, 64)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.ReadOnly = True
        Me.txtURL.ShortcutsEnabled = False
        Me.txtURL.Size = New System.Drawing.Size(394, 22)
        Me.txtURL.TabIndex = 0
        Me.txtURL.TabStop = False
        Me.txtURL.Text = "URL text area."
        '
        'PicSpeaker
        '
        Me.PicSpeaker.BackColor = System.Drawing.Color.Transparent
        Me.PicSpeaker.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSpeaker.Image = My.Resources.Resources.speaker32
        Me.PicSpeaker.Location = New System.Drawing.Point(343, 14)
        Me.PicSpeaker.Margin = New System.Windows.Forms.Padding(0)
        Me.PicSpeaker.Name = "PicSpeaker"
        Me.PicSpeaker.Size = New System.Drawing.Size(32, 32)
        Me.PicSpeaker.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PicSpeaker.TabIndex = 449
        Me.PicSpeaker.TabStop = False
        '
        'picDrive
        '
        Me.picDrive.BackColor = System.Drawing.Color.Transparent
        Me.picDrive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picDrive.Image = My.Resources.Resources.Drive
        Me.picDrive.Location = New System.Drawing.Point(416, 14)
        Me.picDrive.Margin = New System.Windows.Forms.Padding(0)
        Me.picDrive.Name = "picDrive"
        Me.picDrive.Size = New System.Drawing.Size(32, 32)
        Me.picDrive.TabIndex = 352
        Me.picDrive.TabStop = False
        '
        'btnHide2
        '
        Me.btnHide2.AutoSize = True
        Me.btnHide2.BackColor = System.Drawing.Color.Transparent
        Me.btnHide2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHide2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnHide2.FlatAppearance.BorderSize = 0
        Me.btnHide2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnHide2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnHide2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHide2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.btnHide2.ForeColor = System.Drawing.Color.Gray
        Me.btnHide2.Location = New System.Drawing.Point(22, 13)
        Me.btnHide2.Name = "btnHide2"
        Me.btnHide2.Size = New System.Drawing.Size(68, 34)
        Me.btnHide2.TabIndex = 356
        Me.btnHide2.TabStop = False
        Me.btnHide2.Text = "Close"
        Me.btnHide2.UseVisualStyleBackColor = False
        '
        'lblEncrypt
        '
        Me.lblEncrypt.AutoSize = True
        Me.lblEncrypt.BackColor = System.Drawing.Color.Transparent
        Me.lblEncrypt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEncrypt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncrypt.ForeColor = System.Drawing.Color.Gray
        Me.lblEncrypt.Location = New System.Drawing.Point(148, 543)
        Me.lblEncrypt.Name = "lblEncrypt"
        Me.lblEncrypt.Size = New System.Drawing.Size(192, 20)
        Me.lblEncrypt.TabIndex = 450
        Me.lblEncrypt.Text = "Encrypt my personal data."
        Me.lblEncrypt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblEncrypt.Visible = False
        '
        'lblREad2Me
        '
        Me.lblREad2Me.AutoSize = True
        Me.lblREad2Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.lblREad2Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblREad2Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblREad2Me.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblREad2Me.Location = New System.Drawing.Point(328, 46)
        Me.lblREad2Me.Name = "lblREad2Me"
        Me.lblREad2Me.Size = New System.Drawing.Size(68, 16)
        Me.lblREad2Me.TabIndex = 629
        Me.lblREad2Me.Text = "Read2Me"
        Me.lblREad2Me.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblREad2Me.Visible = False
        '
        'lblBackupResstore
        '
        Me.lblBackupResstore.AutoSize = True
        Me.lblBackupResstore.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.lblBackupResstore.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBackupResstore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupResstore.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblBackupResstore.Location = New System.Drawing.Point(400, 46)
        Me.lblBackupResstore.Name = "lblBackupResstore"
        Me.lblBackupResstore.Size = New System.Drawing.Size(102, 16)
        Me.lblBackupResstore.TabIndex = 630
        Me.lblBackupResstore.Text = "BackupRestore"
        Me.lblBackupResstore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBackupResstore.Visible = False
        '
        'Notes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(535, 572)
        Me.Controls.Add(Me.lblBackupResstore)
        Me.Controls.Add(Me.lblREad2Me)
        Me.Controls.Add(Me.lblEncrypt)
        Me.Controls.Add(Me.PicSpeaker)
        Me.Controls.Add(Me.btnHide2)
        Me.Controls.Add(Me.picDrive)
        Me.Controls.Add(Me.txtURL)
        Me.Controls.Add(Me.btnGOURL)
        Me.Controls.Add(Me.btnQM)
        Me.Controls.Add(Me.TextBoxMyNotes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Notes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MyNotes"
        Me.TopMost = True
        CType(Me.PicSpeaker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDrive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxMyNotes As System.Windows.Forms.TextBox
    Friend WithEvents btnQM As System.Windows.Forms.Button
    Friend WithEvents btnGOURL As System.Windows.Forms.Button
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents picDrive As System.Windows.Forms.PictureBox
    Friend WithEvents btnHide2 As System.Windows.Forms.Button
    Friend WithEvents PicSpeaker As System.Windows.Forms.PictureBox
    Friend WithEvents lblEncrypt As System.Windows.Forms.Label
    Friend WithEvents lblREad2Me As System.Windows.Forms.Label
    Friend WithEvents lblBackupResstore As System.Windows.Forms.Label
End Class
