Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.AutoTweetLink.Name = "AutoTweetLink"
        Me.AutoTweetLink.Size = New System.Drawing.Size(196, 19)
        Me.AutoTweetLink.TabIndex = 230
        Me.AutoTweetLink.Text = "Tweet link after shortening"
        Me.ToolTip1.SetToolTip(Me.AutoTweetLink, "Tweet your link after shortening")
        Me.AutoTweetLink.UseVisualStyleBackColor = True
        '
        'Shortener
        '
        Me.Shortener.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.Shortener.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Shortener.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shortener.FormattingEnabled = True
        Me.Shortener.Items.AddRange(New Object() {"short-a.example", "tbz.me", "l2s.cc", "dcom.me", "issimo.me", "ota4.me", "bl4q.me"})
        Me.Shortener.Location = New System.Drawing.Point(6, 50)
        Me.Shortener.Name = "Shortener"
        Me.Shortener.Size = New System.Drawing.Size(83, 21)
        Me.Shortener.TabIndex = 211
        Me.ToolTip1.SetToolTip(Me.Shortener, "Select your URL shortening service")
        '
        'ShrinkLink
        '
        Me.ShrinkLink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ShrinkLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShrinkLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.ShrinkLink.Location = New System.Drawing.Point(425, 16)
        Me.ShrinkLink.Name = "ShrinkLink"
        Me.ShrinkLink.Size = New System.Drawing.Size(187, 30)
        Me.ShrinkLink.TabIndex = 213
        Me.ShrinkLink.Text = "Shorten My Link!"
        Me.ToolTip1.SetToolTip(Me.ShrinkLink, "Shorten your link")
        Me.ShrinkLink.UseVisualStyleBackColor = True
        '
        'CustomURL
        '
        Me.CustomURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomURL.Location = New System.Drawing.Point(327, 22)
        Me.CustomURL.Name = "CustomURL"
        Me.CustomURL.Size = New System.Drawing.Size(92, 20)
        Me.CustomURL.TabIndex = 210
        Me.CustomURL.Text = "Custom Name"
        Me.ToolTip1.SetToolTip(Me.CustomURL, "Enter a custom name for your URL")
        '
        'UrlShrinkText
        '
        Me.UrlShrinkText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UrlShrinkText.Location = New System.Drawing.Point(6, 22)
        Me.UrlShrinkText.Name = "UrlShrinkText"
        Me.UrlShrinkText.Size = New System.Drawing.Size(315, 20)
        Me.UrlShrinkText.TabIndex = 209
        Me.UrlShrinkText.Text = "Enter your URL to shorten here..."
        '
        'Autocopy
        '
        Me.Autocopy.AutoSize = True
        Me.Autocopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Autocopy.Location = New System.Drawing.Point(95, 48)
        Me.Autocopy.Name = "Autocopy"
        Me.Autocopy.Size = New System.Drawing.Size(137, 19)
        Me.Autocopy.TabIndex = 229
        Me.Autocopy.Text = "Copy to clipboard"
        Me.ToolTip1.SetToolTip(Me.Autocopy, "Copy shortened link to clipboard")
        Me.Autocopy.UseVisualStyleBackColor = True
        '
        'ShrunkUrl
        '
        Me.ShrunkUrl.BackColor = System.Drawing.SystemColors.Window
        Me.ShrunkUrl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShrunkUrl.Location = New System.Drawing.Point(273, 48)
        Me.ShrunkUrl.Name = "ShrunkUrl"
        Me.ShrunkUrl.ReadOnly = True
        Me.ShrunkUrl.Size = New System.Drawing.Size(146, 20)
        Me.ShrunkUrl.TabIndex = 212
        Me.ShrunkUrl.Text = "Your shortened URL..."
        Me.ToolTip1.SetToolTip(Me.ShrunkUrl, "Your shortened URL...")
        '
        'TweetLink
        '
        Me.TweetLink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TweetLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TweetLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.TweetLink.Location = New System.Drawing.Point(425, 48)
        Me.TweetLink.Name = "TweetLink"
        Me.TweetLink.Size = New System.Drawing.Size(187, 30)
        Me.TweetLink.TabIndex = 215
        Me.TweetLink.Text = "Tweet My Link!"
        Me.ToolTip1.SetToolTip(Me.TweetLink, "Tweet your link")
        Me.TweetLink.UseVisualStyleBackColor = True
        '
        'DeviceComboBox
        '
        Me.DeviceComboBox.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.DeviceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DeviceComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceComboBox.FormattingEnabled = True
        Me.DeviceComboBox.Items.AddRange(New Object() {"Choose Device", "9930 (Bold)", "9900 (Bold)", "9860 (Torch)", "9850 (Torch)", "9810 (Torch)", "9800 (Torch)", "9790 (Bold)", "9780 (Bold)", "9700 (Bold)", "9670 (Style)", "9650 (Bold)", "9630 (Tour)", "9550 (Storm 2)", "9530 (Storm)", "9520 (Storm 2)", "9500 (Storm)", "9370 (Curve)", "9360 (Curve)", "9350 (Curve)", "9330 (Curve 3G)", "9300 (Curve 3G)", "9100/9105 (Pearl 3G)", "9000 (Bold)", "8900 (Curve)", "8530 (Gemini)", "8520 (Gemini)", "8330 (Curve)"})
        Me.DeviceComboBox.Location = New System.Drawing.Point(604, 30)
        Me.DeviceComboBox.Name = "DeviceComboBox"
        Me.DeviceComboBox.Size = New System.Drawing.Size(152, 21)
        Me.DeviceComboBox.TabIndex = 189
        Me.ToolTip1.SetToolTip(Me.DeviceComboBox, "Select your Device")
        '
        'OSFolderBox
        '
        Me.OSFolderBox.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.OSFolderBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OSFolderBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OSFolderBox.FormattingEnabled = True
        Me.OSFolderBox.Items.AddRange(New Object() {"Current OS Folder"})
        Me.OSFolderBox.Location = New System.Drawing.Point(204, 30)
        Me.OSFolderBox.Name = "OSFolderBox"
        Me.OSFolderBox.Size = New System.Drawing.Size(312, 21)
        Me.OSFolderBox.TabIndex = 208
        Me.ToolTip1.SetToolTip(Me.OSFolderBox, "Select your OS folder")
        '
        'Version
        '
        Me.Version.AutoSize = True
        Me.Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.Location = New System.Drawing.Point(709, 643)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(0, 18)
        Me.Version.TabIndex = 193
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 639)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(834, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 192
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(359, 17)
        Me.ToolStripStatusLabel1.Text = "Welcome to DORNEZA Tool by sampledev / @sampleuser"
        Me.ToolStripStatusLabel1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'DeviceText
        '
        Me.DeviceText.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.DeviceText.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DeviceText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DeviceText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.DeviceText.Location = New System.Drawing.Point(543, 32)
        Me.DeviceText.Name = "DeviceText"
        Me.DeviceText.Size = New System.Drawing.Size(55, 17)
        Me.DeviceText.TabIndex = 209
        Me.DeviceText.Text = "Device:"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 1000
        Me.ToolTip1.ReshowDelay = 100
        '
        'RefreshFolders
        '
        Me.RefreshFolders.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RefreshFolders.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RefreshFolders.Location = New System.Drawing.Point(517, 30)
        Me.RefreshFolders.Name = "RefreshFolders"
        Me.RefreshFolders.Size = New System.Drawing.Size(15, 21)
        Me.RefreshFolders.TabIndex = 210
        Me.ToolTip1.SetToolTip(Me.RefreshFolders, "Refresh OS Folders")
        Me.RefreshFolders.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(834, 661)
        Me.Controls.Add(Me.RefreshFolders)
        Me.Controls.Add(Me.DeviceText)
        Me.Controls.Add(Me.OSFolderBox)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.OSFolder)
        Me.Controls.Add(Me.Browse)
        Me.Controls.Add(Me.DeviceComboBox)
        Me.Controls.Add(Me.SelectOSText)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DORNEZA Tool"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.StartTab.ResumeLayout(False)
        Me.WWYLTD.ResumeLayout(False)
        CType(Me.Donation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DORNEZALogoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShrinkTab.ResumeLayout(False)
        Me.ShrinkTab.PerformLayout()
        Me.CustomGroupBox.ResumeLayout(False)
        Me.DefaultsBox.ResumeLayout(False)
        Me.DefaultsBox.PerformLayout()
        Me.BBBox1.ResumeLayout(False)
        Me.BBBox1.PerformLayout()
        Me.SelectBox.ResumeLayout(False)
        Me.SettingsBox.ResumeLayout(False)
        Me.DefFontsBox.ResumeLayout(False)
        Me.DefFontsBox.PerformLayout()
        Me.Advanced.ResumeLayout(False)
        Me.Advanced.PerformLayout()
        Me.EngGroupBox.ResumeLayout(False)
        Me.EngGroupBox.PerformLayout()
        Me.AppGroupBox.ResumeLayout(False)
        Me.AppGroupBox.PerformLayout()
        Me.IMGroupBox.ResumeLayout(False)
        Me.IMGroupBox.PerformLayout()
        Me.LangGroupBox.ResumeLayout(False)
        Me.LangGroupBox.PerformLayout()
        Me.GamesGroupBox.ResumeLayout(False)
        Me.GamesGroupBox.PerformLayout()
        Me.ShrinkInfoBox.ResumeLayout(False)
        Me.ShrinkInfoBox.PerformLayout()
        Me.CaJTab.ResumeLayout(False)
        Me.CaJTab.PerformLayout()
        Me.CODFilesGBox.ResumeLayout(False)
        Me.CODFilesGBox.PerformLayout()
        Me.ClearGroupBox.ResumeLayout(False)
        Me.ClearGroupBox.PerformLayout()
        Me.OptionsGroupBox.ResumeLayout(False)
        Me.OptionsGroupBox.PerformLayout()
        Me.AfterCAJGroupBox.ResumeLayout(False)
        Me.AfterCAJGroupBox.PerformLayout()
        Me.OTADownloader.ResumeLayout(False)
        Me.OTADownloader.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.SaveToGroupBox.ResumeLayout(False)
        Me.SaveToGroupBox.PerformLayout()
        Me.URL2OTAGroupBox.ResumeLayout(False)
        Me.URL2OTAGroupBox.PerformLayout()
        Me.OTAInfoBox.ResumeLayout(False)
        Me.OTAInfoBox.PerformLayout()
        Me.BaHTab.ResumeLayout(False)
        Me.BaHTab.PerformLayout()
        Me.RadioSwapBox.ResumeLayout(False)
        Me.BaHBreakdown.ResumeLayout(False)
        Me.BaHBreakdown.PerformLayout()
        Me.MediaBox.ResumeLayout(False)
        Me.BrowserBox.ResumeLayout(False)
        Me.PlazmicBox.ResumeLayout(False)
        Me.PLBox.ResumeLayout(False)
        Me.KeyboardBox.ResumeLayout(False)
        Me.FontsBox.ResumeLayout(False)
        Me.AppMgrBox.ResumeLayout(False)
        Me.GPSBox.ResumeLayout(False)
        Me.VidBox.ResumeLayout(False)
        Me.CamBox.ResumeLayout(False)
        Me.BTBox.ResumeLayout(False)
        Me.IaHTab.ResumeLayout(False)
        Me.IaHTab.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.IaHPhoneInfoBox.ResumeLayout(False)
        Me.IaHPhoneInfoBox.PerformLayout()
        Me.ToolsTab.ResumeLayout(False)
        Me.ToolsTab.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThirdPartyAppsBox.ResumeLayout(False)
        Me.OtherBox.ResumeLayout(False)
        Me.OtherBox.PerformLayout()
        CType(Me.RecoverMemoryAmount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PhoneInfoBox.ResumeLayout(False)
        Me.PhoneInfoBox.PerformLayout()
        Me.CODFilesBox.ResumeLayout(False)
        Me.FileSystemBox.ResumeLayout(False)
        Me.EventLogBox.ResumeLayout(False)
        Me.PlayBookTab.ResumeLayout(False)
        Me.PlayBookTab.PerformLayout()
        Me.FilesGroupBox.ResumeLayout(False)
        Me.FilesGroupBox.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.BarFolderBox.ResumeLayout(False)
        Me.BarFolderBox.PerformLayout()
        Me.OtherTab.ResumeLayout(False)
        Me.OtherTab.PerformLayout()
        Me.LaunchAppsBox.ResumeLayout(False)
        Me.LatestTweetsBox.ResumeLayout(False)
        Me.LatestTweetsBox.PerformLayout()
        Me.URLShortenBox.ResumeLayout(False)
        Me.URLShortenBox.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
