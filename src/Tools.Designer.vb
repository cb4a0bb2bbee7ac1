<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tools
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tools))
        Me.lblTop = New System.Windows.Forms.Label
        Me.btnCopy1 = New System.Windows.Forms.Button
        Me.btnCopy2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnHide2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTop
        '
        Me.lblTop.AutoSize = True
        Me.lblTop.BackColor = System.Drawing.Color.Transparent
        Me.lblTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTop.ForeColor = System.Drawing.Color.Gray
        Me.lblTop.Location = New System.Drawing.Point(173, 19)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Size = New System.Drawing.Size(143, 24)
        Me.lblTop.TabIndex = 109
        Me.lblTop.Text = "Backup/Restore"
        Me.lblTop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCopy1
        '
        Me.btnCopy1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnCopy1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCopy1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopy1.FlatAppearance.BorderColor = System.Drawing.Color.LightSkyBlue
        Me.btnCopy1.FlatAppearance.BorderSize = 0
        Me.btnCopy1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSkyBlue
        Me.btnCopy1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSkyBlue
        Me.btnCopy1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy1.ForeColor = System.Drawing.Color.Black
        Me.btnCopy1.Location = New System.Drawing.Point(18, 219)
        Me.btnCopy1.Name = "btnCopy1"
        Me.btnCopy1.Size = New System.Drawing.Size(452, 79)
        Me.btnCopy1.TabIndex = 285
        Me.btnCopy1.TabStop = False
        Me.btnCopy1.Text = "Make a backup copy of the hidden folder."
        Me.btnCopy1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCopy1.UseVisualStyleBackColor = False
        '
        'btnCopy2
        '
        Me.btnCopy2.BackColor = System.Drawing.Color.Green
        Me.btnCopy2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCopy2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopy2.FlatAppearance.BorderColor = System.Drawing.Color.LightGreen
        Me.btnCopy2.FlatAppearance.BorderSize = 0
        Me.btnCopy2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGreen
        Me.btnCopy2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGreen
        Me.btnCopy2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy2.ForeColor = System.Drawing.Color.Black
        Me.btnCopy2.Location = New System.Drawing.Point(18, 298)
        Me.btnCopy2.Name = "btnCopy2"
        Me.btnCopy2.Size = New System.Drawing.Size(452, 102)
        Me.btnCopy2.TabIndex = 286
        Me.btnCopy2.TabStop = False
        Me.btnCopy2.Text = "Restore the hidden folder from the last  backup copy of the hidden folder you made" & _
            " above in Blue."
        Me.btnCopy2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCopy2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label1.Location = New System.Drawing.Point(18, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(452, 160)
        Me.Label1.TabIndex = 287
        Me.Label1.Text = resources.GetString("Label1.Text")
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
        Me.btnHide2.Location = New System.Drawing.Point(399, 14)
        Me.btnHide2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHide2.Name = "btnHide2"
        Me.btnHide2.Size = New System.Drawing.Size(71, 34)
        Me.btnHide2.TabIndex = 339
        Me.btnHide2.TabStop = False
        Me.btnHide2.Text = "Close"
        Me.btnHide2.UseVisualStyleBackColor = False
        '
        'Tools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(488, 424)
        Me.Controls.Add(Me.btnHide2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCopy2)
        Me.Controls.Add(Me.btnCopy1)
        Me.Controls.Add(Me.lblTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Tools"
        Me.Text = "GO Backup/Restore"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTop As System.Windows.Forms.Label
    Friend WithEvents btnCopy1 As System.Windows.Forms.Button
    Friend WithEvents btnCopy2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnHide2 As System.Windows.Forms.Button
End Class
