Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ForumTopicsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BBHybridsToolStripMenuItem, Me.BlackBerryOSToolStripMenuItem, Me.BerryAddictedToolStripMenuItem, Me.CrackBerryToolStripMenuItem, Me.TheMobiZoneToolStripMenuItem})
        Me.ForumTopicsToolStripMenuItem.Name = "ForumTopicsToolStripMenuItem"
        Me.ForumTopicsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ForumTopicsToolStripMenuItem.Text = "Forum Topics"
        '
        'BBHybridsToolStripMenuItem
        '
        Me.BBHybridsToolStripMenuItem.Name = "BBHybridsToolStripMenuItem"
        Me.BBHybridsToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.BBHybridsToolStripMenuItem.Text = "BBHybrids"
        '
        'BlackBerryOSToolStripMenuItem
        '
        Me.BlackBerryOSToolStripMenuItem.Name = "BlackBerryOSToolStripMenuItem"
        Me.BlackBerryOSToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.BlackBerryOSToolStripMenuItem.Text = "BlackBerryOS"
        '
        'BerryAddictedToolStripMenuItem
        '
        Me.BerryAddictedToolStripMenuItem.Name = "BerryAddictedToolStripMenuItem"
        Me.BerryAddictedToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.BerryAddictedToolStripMenuItem.Text = "BerryAddicted"
        '
        'CrackBerryToolStripMenuItem
        '
        Me.CrackBerryToolStripMenuItem.Name = "CrackBerryToolStripMenuItem"
        Me.CrackBerryToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.CrackBerryToolStripMenuItem.Text = "CrackBerry"
        '
        'TheMobiZoneToolStripMenuItem
        '
        Me.TheMobiZoneToolStripMenuItem.Name = "TheMobiZoneToolStripMenuItem"
        Me.TheMobiZoneToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.TheMobiZoneToolStripMenuItem.Text = "TheMobiZone"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'ReportABugToolStripMenuItem
        '
        Me.ReportABugToolStripMenuItem.Name = "ReportABugToolStripMenuItem"
        Me.ReportABugToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ReportABugToolStripMenuItem.Text = "Report a Bug"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'OSFolder
        '
        Me.OSFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OSFolder.Location = New System.Drawing.Point(107, 55)
        Me.OSFolder.Name = "OSFolder"
        Me.OSFolder.Size = New System.Drawing.Size(701, 20)
        Me.OSFolder.TabIndex = 186
        Me.ToolTip1.SetToolTip(Me.OSFolder, "Your OS folder")
        '
        'Browse
        '
        Me.Browse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Browse.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Browse.Location = New System.Drawing.Point(27, 51)
        Me.Browse.Name = "Browse"
        Me.Browse.Size = New System.Drawing.Size(75, 25)
        Me.Browse.TabIndex = 187
        Me.Browse.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.Browse, "Browse for your OS folder")
        Me.Browse.UseVisualStyleBackColor = True
        '
        'SelectOSText
        '
        Me.SelectOSText.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.SelectOSText.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SelectOSText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SelectOSText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectOSText.Location = New System.Drawing.Point(71, 34)
        Me.SelectOSText.Name = "SelectOSText"
        Me.SelectOSText.Size = New System.Drawing.Size(127, 15)
        Me.SelectOSText.TabIndex = 188
        Me.SelectOSText.Text = "Select OS Folder:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.StartTab)
        Me.TabControl1.Controls.Add(Me.ShrinkTab)
        Me.TabControl1.Controls.Add(Me.CaJTab)
        Me.TabControl1.Controls.Add(Me.OTADownloader)
        Me.TabControl1.Controls.Add(Me.BaHTab)
        Me.TabControl1.Controls.Add(Me.IaHTab)
        Me.TabControl1.Controls.Add(Me.ToolsTab)
        Me.TabControl1.Controls.Add(Me.PlayBookTab)
        Me.TabControl1.Controls.Add(Me.OtherTab)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(-3, 80)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(846, 560)
        Me.TabControl1.TabIndex = 191
        Me.ToolTip1.SetToolTip(Me.TabControl1, "Choose a tab from here...")
        '
        'StartTab
        '
        Me.StartTab.BackColor = System.Drawing.SystemColors.Control
        Me.StartTab.Controls.Add(Me.DeleteVendor)
        Me.StartTab.Controls.Add(Me.WWYLTD)
        Me.StartTab.Controls.Add(Me.CreateShortcut)
        Me.StartTab.Controls.Add(Me.DORNEZALogoButton)
        Me.StartTab.Location = New System.Drawing.Point(4, 22)
        Me.StartTab.Name = "StartTab"
        Me.StartTab.Padding = New System.Windows.Forms.Padding(3)
        Me.StartTab.Size = New System.Drawing.Size(838, 534)
        Me.StartTab.TabIndex = 2
        Me.StartTab.Text = "Start"
        Me.ToolTip1.SetToolTip(Me.StartTab, "Choose where to go to here")
        '
        'DeleteVendor
        '
        Me.DeleteVendor.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DeleteVendor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteVendor.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteVendor.Location = New System.Drawing.Point(11, 474)
        Me.DeleteVendor.Name = "DeleteVendor"
        Me.DeleteVendor.Size = New System.Drawing.Size(223, 27)
        Me.DeleteVendor.TabIndex = 215
        Me.DeleteVendor.Text = "Delete Vendor.xml"
        Me.ToolTip1.SetToolTip(Me.DeleteVendor, "Go To Other")
        Me.DeleteVendor.UseVisualStyleBackColor = True
        '
        'WWYLTD
        '
        Me.WWYLTD.Controls.Add(Me.StartShrink)
        Me.WWYLTD.Controls.Add(Me.StartPlayBook)
        Me.WWYLTD.Controls.Add(Me.StartCAJ)
        Me.WWYLTD.Controls.Add(Me.StartIaH)
        Me.WWYLTD.Controls.Add(Me.StartOther)
        Me.WWYLTD.Controls.Add(Me.StartTools)
        Me.WWYLTD.Controls.Add(Me.StartBaH)
        Me.WWYLTD.Controls.Add(Me.StartOTA)
        Me.WWYLTD.Controls.Add(Me.Donation)
        Me.WWYLTD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.WWYLTD.Location = New System.Drawing.Point(297, 25)
        Me.WWYLTD.Name = "WWYLTD"
        Me.WWYLTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WWYLTD.Size = New System.Drawing.Size(244, 485)
        Me.WWYLTD.TabIndex = 214
        Me.WWYLTD.TabStop = False
        Me.WWYLTD.Text = "Where would you like to go:"
        '
        'StartShrink
        '
        Me.StartShrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartShrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartShrink.Location = New System.Drawing.Point(20, 25)
        Me.StartShrink.Name = "StartShrink"
        Me.StartShrink.Size = New System.Drawing.Size(205, 47)
        Me.StartShrink.TabIndex = 202
        Me.StartShrink.Text = "Shrink-A-OS"
        Me.ToolTip1.SetToolTip(Me.StartShrink, "Go To Shrink-A-OS")
        Me.StartShrink.UseVisualStyleBackColor = True
        '
        'StartPlayBook
        '
        Me.StartPlayBook.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartPlayBook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartPlayBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartPlayBook.Location = New System.Drawing.Point(20, 343)
        Me.StartPlayBook.Name = "StartPlayBook"
        Me.StartPlayBook.Size = New System.Drawing.Size(205, 47)
        Me.StartPlayBook.TabIndex = 212
        Me.StartPlayBook.Text = "PlayBook"
        Me.ToolTip1.SetToolTip(Me.StartPlayBook, "Go To Other")
        Me.StartPlayBook.UseVisualStyleBackColor = True
        '
        'StartCAJ
        '
        Me.StartCAJ.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartCAJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartCAJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartCAJ.Location = New System.Drawing.Point(20, 78)
        Me.StartCAJ.Name = "StartCAJ"
        Me.StartCAJ.Size = New System.Drawing.Size(205, 47)
        Me.StartCAJ.TabIndex = 204
        Me.StartCAJ.Text = "Create-A-JAD"
        Me.ToolTip1.SetToolTip(Me.StartCAJ, "Go To Create-A-JAD")
        Me.StartCAJ.UseVisualStyleBackColor = True
        '
        'StartIaH
        '
        Me.StartIaH.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartIaH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartIaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartIaH.Location = New System.Drawing.Point(20, 237)
        Me.StartIaH.Name = "StartIaH"
        Me.StartIaH.Size = New System.Drawing.Size(205, 47)
        Me.StartIaH.TabIndex = 211
        Me.StartIaH.Text = "Install-A-Hybrid"
        Me.ToolTip1.SetToolTip(Me.StartIaH, "Go To Build-A-Hybrid")
        Me.StartIaH.UseVisualStyleBackColor = True
        '
        'StartOther
        '
        Me.StartOther.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartOther.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartOther.Location = New System.Drawing.Point(20, 396)
        Me.StartOther.Name = "StartOther"
        Me.StartOther.Size = New System.Drawing.Size(205, 47)
        Me.StartOther.TabIndex = 205
        Me.StartOther.Text = "Other"
        Me.ToolTip1.SetToolTip(Me.StartOther, "Go To Other")
        Me.StartOther.UseVisualStyleBackColor = True
        '
        'StartTools
        '
        Me.StartTools.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartTools.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartTools.Location = New System.Drawing.Point(20, 290)
        Me.StartTools.Name = "StartTools"
        Me.StartTools.Size = New System.Drawing.Size(205, 47)
        Me.StartTools.TabIndex = 209
        Me.StartTools.Text = "Phone Tools"
        Me.ToolTip1.SetToolTip(Me.StartTools, "Go To Phone Tools")
        Me.StartTools.UseVisualStyleBackColor = True
        '
        'StartBaH
        '
        Me.StartBaH.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartBaH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartBaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartBaH.Location = New System.Drawing.Point(20, 184)
        Me.StartBaH.Name = "StartBaH"
        Me.StartBaH.Size = New System.Drawing.Size(205, 47)
        Me.StartBaH.TabIndex = 207
        Me.StartBaH.Text = "Build-A-Hybrid"
        Me.ToolTip1.SetToolTip(Me.StartBaH, "Go To Build-A-Hybrid")
        Me.StartBaH.UseVisualStyleBackColor = True
        '
        'StartOTA
        '
        Me.StartOTA.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartOTA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartOTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.StartOTA.Location = New System.Drawing.Point(20, 131)
        Me.StartOTA.Name = "StartOTA"
        Me.StartOTA.Size = New System.Drawing.Size(205, 47)
        Me.StartOTA.TabIndex = 208
        Me.StartOTA.Text = "OTA Downloader"
        Me.ToolTip1.SetToolTip(Me.StartOTA, "Go To OTA Downloader")
        Me.StartOTA.UseVisualStyleBackColor = True
        '
        'Donation
        '
        Me.Donation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Donation.Image = CType(resources.GetObject("Donation.Image"), System.Drawing.Image)
        Me.Donation.Location = New System.Drawing.Point(74, 449)
        Me.Donation.Name = "Donation"
        Me.Donation.Size = New System.Drawing.Size(92, 30)
        Me.Donation.TabIndex = 205
        Me.Donation.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Donation, "Donate if you'd like!")
        '
        'CreateShortcut
        '
        Me.CreateShortcut.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CreateShortcut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateShortcut.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateShortcut.Location = New System.Drawing.Point(11, 505)
        Me.CreateShortcut.Name = "CreateShortcut"
        Me.CreateShortcut.Size = New System.Drawing.Size(223, 27)
        Me.CreateShortcut.TabIndex = 213
        Me.CreateShortcut.Text = "Create Desktop Shortcut"
        Me.ToolTip1.SetToolTip(Me.CreateShortcut, "Create/Remove Desktop Shortcut")
        Me.CreateShortcut.UseVisualStyleBackColor = True
        '
        'DORNEZALogoButton
        '
        Me.DORNEZALogoButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DORNEZALogoButton.Image = CType(resources.GetObject("DORNEZALogoButton.Image"), System.Drawing.Image)
        Me.DORNEZALogoButton.InitialImage = CType(resources.GetObject("DORNEZALogoButton.InitialImage"), System.Drawing.Image)
        Me.DORNEZALogoButton.Location = New System.Drawing.Point(691, 489)
        Me.DORNEZALogoButton.Name = "DORNEZALogoButton"
        Me.DORNEZALogoButton.Size = New System.Drawing.Size(142, 42)
        Me.DORNEZALogoButton.TabIndex = 206
        Me.DORNEZALogoButton.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DORNEZALogoButton, "project-home.example")
        '
        'ShrinkTab
        '
        Me.ShrinkTab.BackColor = System.Drawing.SystemColors.Control
        Me.ShrinkTab.Controls.Add(Me.CustomGroupBox)
        Me.ShrinkTab.Controls.Add(Me.DefaultsBox)
        Me.ShrinkTab.Controls.Add(Me.BBBox1)
        Me.ShrinkTab.Controls.Add(Me.CustomShrink)
        Me.ShrinkTab.Controls.Add(Me.ShrinkHelp)
        Me.ShrinkTab.Controls.Add(Me.LiveShrinkInfo)
        Me.ShrinkTab.Controls.Add(Me.SelectBox)
        Me.ShrinkTab.Controls.Add(Me.SettingsBox)
        Me.ShrinkTab.Controls.Add(Me.DefFontsBox)
        Me.ShrinkTab.Controls.Add(Me.LiveShrink)
        Me.ShrinkTab.Controls.Add(Me.Advanced)
        Me.ShrinkTab.Controls.Add(Me.TweetShrink)
        Me.ShrinkTab.Controls.Add(Me.EngGroupBox)
        Me.ShrinkTab.Controls.Add(Me.Loader1)
        Me.ShrinkTab.Controls.Add(Me.AppGroupBox)
        Me.ShrinkTab.Controls.Add(Me.IMGroupBox)
        Me.ShrinkTab.Controls.Add(Me.LangGroupBox)
        Me.ShrinkTab.Controls.Add(Me.GamesGroupBox)
        Me.ShrinkTab.Controls.Add(Me.Putitback)
        Me.ShrinkTab.Controls.Add(Me.ShrinkInfoBox)
        Me.ShrinkTab.Controls.Add(Me.ShrinkProgressBar)
        Me.ShrinkTab.Controls.Add(Me.Shrink)
        Me.ShrinkTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShrinkTab.Location = New System.Drawing.Point(4, 22)
        Me.ShrinkTab.Name = "ShrinkTab"
        Me.ShrinkTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ShrinkTab.Size = New System.Drawing.Size(838, 534)
        Me.ShrinkTab.TabIndex = 0
        Me.ShrinkTab.Text = "Shrink-A-OS"
        Me.ToolTip1.SetToolTip(Me.ShrinkTab, "For all your OS shrinking needs! Select what you would like to remove.")
        '
        'CustomGroupBox
        '
        Me.CustomGroupBox.Controls.Add(Me.CustomShrinkBox)
        Me.CustomGroupBox.Controls.Add(Me.CustomShrinkOK)
        Me.CustomGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.CustomGroupBox.Location = New System.Drawing.Point(289, 147)
        Me.CustomGroupBox.Name = "CustomGroupBox"
        Me.CustomGroupBox.Size = New System.Drawing.Size(261, 240)
        Me.CustomGroupBox.TabIndex = 214
        Me.CustomGroupBox.TabStop = False
        Me.CustomGroupBox.Text = "Custom Shrink:"
        Me.CustomGroupBox.Visible = False
        '
        'CustomShrinkBox
        '
        Me.CustomShrinkBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomShrinkBox.Location = New System.Drawing.Point(6, 18)
        Me.CustomShrinkBox.Name = "CustomShrinkBox"
        Me.CustomShrinkBox.Size = New System.Drawing.Size(248, 189)
        Me.CustomShrinkBox.TabIndex = 217
        Me.CustomShrinkBox.Text = "Enter your custom shrinking items, seperated by line. Example: net_rim_bb_*"
        Me.ToolTip1.SetToolTip(Me.CustomShrinkBox, "Enter your custom shrinking items, seperated by line. ")
        '
        'CustomShrinkOK
        '
        Me.CustomShrinkOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CustomShrinkOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomShrinkOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CustomShrinkOK.Location = New System.Drawing.Point(7, 209)
        Me.CustomShrinkOK.Name = "CustomShrinkOK"
        Me.CustomShrinkOK.Size = New System.Drawing.Size(246, 27)
        Me.CustomShrinkOK.TabIndex = 218
        Me.CustomShrinkOK.Text = "Use Custom Shrink Settings"
        Me.ToolTip1.SetToolTip(Me.CustomShrinkOK, "Select all options above (Ctrl + A)")
        Me.CustomShrinkOK.UseVisualStyleBackColor = True
        '
        'DefaultsBox
        '
        Me.DefaultsBox.Controls.Add(Me.Music)
        Me.DefaultsBox.Controls.Add(Me.RemoveMedia)
        Me.DefaultsBox.Controls.Add(Me.Backgrounds)
        Me.DefaultsBox.Controls.Add(Me.Ringtones)
        Me.DefaultsBox.Controls.Add(Me.Themes)
        Me.DefaultsBox.Controls.Add(Me.Videos)
        Me.DefaultsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.DefaultsBox.Location = New System.Drawing.Point(570, 247)
        Me.DefaultsBox.Name = "DefaultsBox"
        Me.DefaultsBox.Size = New System.Drawing.Size(98, 121)
        Me.DefaultsBox.TabIndex = 213
        Me.DefaultsBox.TabStop = False
        Me.DefaultsBox.Text = "Media:"
        '
        'Music
        '
        Me.Music.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Music.AutoSize = True
        Me.Music.Checked = Global.IxveRen.My.MySettings.Default.Music
        Me.Music.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Music", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Music.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Music.Location = New System.Drawing.Point(7, 51)
        Me.Music.Name = "Music"
        Me.Music.Size = New System.Drawing.Size(54, 17)
        Me.Music.TabIndex = 68
        Me.Music.Text = "Music"
        Me.ToolTip1.SetToolTip(Me.Music, "Default Music")
        Me.Music.UseVisualStyleBackColor = True
        '
        'RemoveMedia
        '
        Me.RemoveMedia.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.RemoveMedia.AutoSize = True
        Me.RemoveMedia.Checked = Global.IxveRen.My.MySettings.Default.RemoveMedia
        Me.RemoveMedia.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "RemoveDefaults", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemoveMedia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveMedia.Location = New System.Drawing.Point(7, 17)
        Me.RemoveMedia.Name = "RemoveMedia"
        Me.RemoveMedia.Size = New System.Drawing.Size(79, 17)
        Me.RemoveMedia.TabIndex = 16
        Me.RemoveMedia.Text = "Shrink all"
        Me.ToolTip1.SetToolTip(Me.RemoveMedia, "Shrink all defaults")
        Me.RemoveMedia.UseVisualStyleBackColor = True
        '
        'Backgrounds
        '
        Me.Backgrounds.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Backgrounds.AutoSize = True
        Me.Backgrounds.Checked = Global.IxveRen.My.MySettings.Default.DBG
        Me.Backgrounds.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "DBG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Backgrounds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Backgrounds.Location = New System.Drawing.Point(7, 34)
        Me.Backgrounds.Name = "Backgrounds"
        Me.Backgrounds.Size = New System.Drawing.Size(89, 17)
        Me.Backgrounds.TabIndex = 24
        Me.Backgrounds.Text = "Backgrounds"
        Me.ToolTip1.SetToolTip(Me.Backgrounds, "Default Backgrounds")
        Me.Backgrounds.UseVisualStyleBackColor = True
        '
        'Ringtones
        '
        Me.Ringtones.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Ringtones.AutoSize = True
        Me.Ringtones.Checked = Global.IxveRen.My.MySettings.Default.DRT
        Me.Ringtones.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "DRT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ringtones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ringtones.Location = New System.Drawing.Point(7, 68)
        Me.Ringtones.Name = "Ringtones"
        Me.Ringtones.Size = New System.Drawing.Size(74, 17)
        Me.Ringtones.TabIndex = 59
        Me.Ringtones.Text = "Ringtones"
        Me.ToolTip1.SetToolTip(Me.Ringtones, "Default Ringtones")
        Me.Ringtones.UseVisualStyleBackColor = True
        '
        'Themes
        '
        Me.Themes.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Themes.AutoSize = True
        Me.Themes.Checked = Global.IxveRen.My.MySettings.Default.DT
        Me.Themes.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "DT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Themes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Themes.Location = New System.Drawing.Point(7, 85)
        Me.Themes.Name = "Themes"
        Me.Themes.Size = New System.Drawing.Size(64, 17)
        Me.Themes.TabIndex = 63
        Me.Themes.Text = "Themes"
        Me.ToolTip1.SetToolTip(Me.Themes, "Default Themes that are not required to be installed")
        Me.Themes.UseVisualStyleBackColor = True
        '
        'Videos
        '
        Me.Videos.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Videos.AutoSize = True
        Me.Videos.Checked = Global.IxveRen.My.MySettings.Default.DV
        Me.Videos.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "DV", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Videos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Videos.Location = New System.Drawing.Point(7, 102)
        Me.Videos.Name = "Videos"
        Me.Videos.Size = New System.Drawing.Size(58, 17)
        Me.Videos.TabIndex = 67
        Me.Videos.Text = "Videos"
        Me.ToolTip1.SetToolTip(Me.Videos, "Default Videos including the tutorial videos")
        Me.Videos.UseVisualStyleBackColor = True
        '
        'BBBox1
        '
        Me.BBBox1.Controls.Add(Me.MobileConf)
        Me.BBBox1.Controls.Add(Me.DeviceAnalyzer)
        Me.BBBox1.Controls.Add(Me.BBRadio)
        Me.BBBox1.Controls.Add(Me.Plans)
        Me.BBBox1.Controls.Add(Me.AppWorld)
        Me.BBBox1.Controls.Add(Me.BBProtect)
        Me.BBBox1.Controls.Add(Me.Maps)
        Me.BBBox1.Controls.Add(Me.News)
        Me.BBBox1.Controls.Add(Me.Podcasts)
        Me.BBBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.BBBox1.Location = New System.Drawing.Point(315, 387)
        Me.BBBox1.Name = "BBBox1"
        Me.BBBox1.Size = New System.Drawing.Size(373, 54)
        Me.BBBox1.TabIndex = 209
        Me.BBBox1.TabStop = False
        Me.BBBox1.Text = "BlackBerry:"
        '
        'MobileConf
        '
        Me.MobileConf.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MobileConf.AutoSize = True
        Me.MobileConf.Checked = Global.IxveRen.My.MySettings.Default.MobileConf
        Me.MobileConf.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "MobileConf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MobileConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobileConf.Location = New System.Drawing.Point(246, 16)
        Me.MobileConf.Name = "MobileConf"
        Me.MobileConf.Size = New System.Drawing.Size(123, 17)
        Me.MobileConf.TabIndex = 232
        Me.MobileConf.Text = "Mobile Conferencing"
        Me.ToolTip1.SetToolTip(Me.MobileConf, "BlackBerry Mobile Conferencing")
        Me.MobileConf.UseVisualStyleBackColor = True
        '
        'DeviceAnalyzer
        '
        Me.DeviceAnalyzer.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.DeviceAnalyzer.AutoSize = True
        Me.DeviceAnalyzer.Checked = Global.IxveRen.My.MySettings.Default.DeviceAnalyzer
        Me.DeviceAnalyzer.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "DeviceAnalyzer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DeviceAnalyzer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceAnalyzer.Location = New System.Drawing.Point(85, 16)
        Me.DeviceAnalyzer.Name = "DeviceAnalyzer"
        Me.DeviceAnalyzer.Size = New System.Drawing.Size(103, 17)
        Me.DeviceAnalyzer.TabIndex = 231
        Me.DeviceAnalyzer.Text = "Device Analyzer"
        Me.ToolTip1.SetToolTip(Me.DeviceAnalyzer, "This software facilitates determining whether your Handheld Product is operating a" & _
        "s expected or whether there are operational problems requiring further analysis " & _
        "by a trained professional.")
        Me.DeviceAnalyzer.UseVisualStyleBackColor = True
        '
        'BBRadio
        '
        Me.BBRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.BBRadio.AutoSize = True
        Me.BBRadio.Checked = Global.IxveRen.My.MySettings.Default.BBRadio
        Me.BBRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "BBRadio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BBRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBRadio.Location = New System.Drawing.Point(281, 35)
        Me.BBRadio.Name = "BBRadio"
        Me.BBRadio.Size = New System.Drawing.Size(54, 17)
        Me.BBRadio.TabIndex = 226
        Me.BBRadio.Text = "Radio"
        Me.ToolTip1.SetToolTip(Me.BBRadio, "BlackBerry Radio is a mobile radio experience which enables BlackBerry users to d" & _
        "iscover and listen to pre-set radio streams on their BlackBerry devices provided" & _
        " by select radio providers")
        Me.BBRadio.UseVisualStyleBackColor = True
        '
        'Plans
        '
        Me.Plans.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Plans.AutoSize = True
        Me.Plans.Checked = Global.IxveRen.My.MySettings.Default.Plans
        Me.Plans.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Plans", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Plans.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plans.Location = New System.Drawing.Point(69, 35)
        Me.Plans.Name = "Plans"
        Me.Plans.Size = New System.Drawing.Size(52, 17)
        Me.Plans.TabIndex = 230
        Me.Plans.Text = "Plans"
        Me.ToolTip1.SetToolTip(Me.Plans, "Plans Application for BlackBerry Smartphones")
        Me.Plans.UseVisualStyleBackColor = True
        '
        'AppWorld
        '
        Me.AppWorld.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.AppWorld.AutoSize = True
        Me.AppWorld.Checked = Global.IxveRen.My.MySettings.Default.AppWorld
        Me.AppWorld.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "AppWorld", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AppWorld.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppWorld.Location = New System.Drawing.Point(6, 16)
        Me.AppWorld.Name = "AppWorld"
        Me.AppWorld.Size = New System.Drawing.Size(76, 17)
        Me.AppWorld.TabIndex = 189
        Me.AppWorld.Text = "App World"
        Me.ToolTip1.SetToolTip(Me.AppWorld, resources.GetString("AppWorld.ToolTip"))
        Me.AppWorld.UseVisualStyleBackColor = True
        '
        'BBProtect
        '
        Me.BBProtect.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.BBProtect.AutoSize = True
        Me.BBProtect.Checked = Global.IxveRen.My.MySettings.Default.BBProtect
        Me.BBProtect.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "BBProtect", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BBProtect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBProtect.Location = New System.Drawing.Point(211, 35)
        Me.BBProtect.Name = "BBProtect"
        Me.BBProtect.Size = New System.Drawing.Size(60, 17)
        Me.BBProtect.TabIndex = 225
        Me.BBProtect.Text = "Protect"
        Me.ToolTip1.SetToolTip(Me.BBProtect, "BlackBerry Protect")
        Me.BBProtect.UseVisualStyleBackColor = True
        '
        'Maps
        '
        Me.Maps.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Maps.AutoSize = True
        Me.Maps.Checked = Global.IxveRen.My.MySettings.Default.BBMaps
        Me.Maps.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "BBMaps", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Maps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maps.Location = New System.Drawing.Point(191, 16)
        Me.Maps.Name = "Maps"
        Me.Maps.Size = New System.Drawing.Size(52, 17)
        Me.Maps.TabIndex = 60
        Me.Maps.Text = "Maps"
        Me.ToolTip1.SetToolTip(Me.Maps, "Blackberry Maps - Mapping Application for BlackBerry")
        Me.Maps.UseVisualStyleBackColor = True
        '
        'News
        '
        Me.News.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.News.AutoSize = True
        Me.News.Checked = Global.IxveRen.My.MySettings.Default.BBNews
        Me.News.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "BBNews", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.News.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.News.Location = New System.Drawing.Point(6, 35)
        Me.News.Name = "News"
        Me.News.Size = New System.Drawing.Size(53, 17)
        Me.News.TabIndex = 224
        Me.News.Text = "News"
        Me.ToolTip1.SetToolTip(Me.News, "BlackBerry News")
        Me.News.UseVisualStyleBackColor = True
        '
        'Podcasts
        '
        Me.Podcasts.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Podcasts.AutoSize = True
        Me.Podcasts.Checked = Global.IxveRen.My.MySettings.Default.Podcasts
        Me.Podcasts.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Podcasts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Podcasts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Podcasts.Location = New System.Drawing.Point(131, 35)
        Me.Podcasts.Name = "Podcasts"
        Me.Podcasts.Size = New System.Drawing.Size(70, 17)
        Me.Podcasts.TabIndex = 196
        Me.Podcasts.Text = "Podcasts"
        Me.ToolTip1.SetToolTip(Me.Podcasts, "With Podcasts, you can discover, subscribe to, manage and play premium audio and" & _
        " video podcasts from a RIM catalog")
        Me.Podcasts.UseVisualStyleBackColor = True
        '
        'CustomShrink
        '
        Me.CustomShrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CustomShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomShrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CustomShrink.Location = New System.Drawing.Point(540, 505)
        Me.CustomShrink.Name = "CustomShrink"
        Me.CustomShrink.Size = New System.Drawing.Size(151, 27)
        Me.CustomShrink.TabIndex = 219
        Me.CustomShrink.Text = "Custom Shrink"
        Me.ToolTip1.SetToolTip(Me.CustomShrink, "Custom Shrinking allows you to set your own files to shrink")
        Me.CustomShrink.UseVisualStyleBackColor = True
        '
        'ShrinkHelp
        '
        Me.ShrinkHelp.AutoSize = True
        Me.ShrinkHelp.Location = New System.Drawing.Point(797, 519)
        Me.ShrinkHelp.Name = "ShrinkHelp"
        Me.ShrinkHelp.Size = New System.Drawing.Size(33, 13)
        Me.ShrinkHelp.TabIndex = 216
        Me.ShrinkHelp.TabStop = True
        Me.ShrinkHelp.Text = "Help"
        '
        'LiveShrinkInfo
        '
        Me.LiveShrinkInfo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.LiveShrinkInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LiveShrinkInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!, System.Drawing.FontStyle.Bold)
        Me.LiveShrinkInfo.Location = New System.Drawing.Point(519, 505)
        Me.LiveShrinkInfo.Name = "LiveShrinkInfo"
        Me.LiveShrinkInfo.Size = New System.Drawing.Size(19, 27)
        Me.LiveShrinkInfo.TabIndex = 215
        Me.LiveShrinkInfo.Text = "?"
        Me.ToolTip1.SetToolTip(Me.LiveShrinkInfo, "Live Shrink Help")
        Me.LiveShrinkInfo.UseVisualStyleBackColor = True
        '
        'SelectBox
        '
        Me.SelectBox.Controls.Add(Me.SelectAll)
        Me.SelectBox.Controls.Add(Me.SelectNone)
        Me.SelectBox.Location = New System.Drawing.Point(9, 436)
        Me.SelectBox.Name = "SelectBox"
        Me.SelectBox.Size = New System.Drawing.Size(121, 44)
        Me.SelectBox.TabIndex = 214
        Me.SelectBox.TabStop = False
        Me.SelectBox.Text = "Select:"
        '
        'SelectAll
        '
        Me.SelectAll.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SelectAll.Location = New System.Drawing.Point(5, 12)
        Me.SelectAll.Name = "SelectAll"
        Me.SelectAll.Size = New System.Drawing.Size(56, 27)
        Me.SelectAll.TabIndex = 188
        Me.SelectAll.Text = "All"
        Me.ToolTip1.SetToolTip(Me.SelectAll, "Select all options above (Ctrl + A)")
        Me.SelectAll.UseVisualStyleBackColor = True
        '
        'SelectNone
        '
        Me.SelectNone.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SelectNone.Location = New System.Drawing.Point(61, 12)
        Me.SelectNone.Name = "SelectNone"
        Me.SelectNone.Size = New System.Drawing.Size(56, 27)
        Me.SelectNone.TabIndex = 189
        Me.SelectNone.Text = "None"
        Me.ToolTip1.SetToolTip(Me.SelectNone, "Deselect all options above (Ctrl + Del)")
        Me.SelectNone.UseVisualStyleBackColor = True
        '
        'SettingsBox
        '
        Me.SettingsBox.Controls.Add(Me.LoadShrink)
        Me.SettingsBox.Controls.Add(Me.SaveShrink)
        Me.SettingsBox.Location = New System.Drawing.Point(9, 486)
        Me.SettingsBox.Name = "SettingsBox"
        Me.SettingsBox.Size = New System.Drawing.Size(121, 44)
        Me.SettingsBox.TabIndex = 212
        Me.SettingsBox.TabStop = False
        Me.SettingsBox.Text = "Settings:"
        '
        'LoadShrink
        '
        Me.LoadShrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.LoadShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadShrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LoadShrink.Location = New System.Drawing.Point(5, 13)
        Me.LoadShrink.Name = "LoadShrink"
        Me.LoadShrink.Size = New System.Drawing.Size(56, 27)
        Me.LoadShrink.TabIndex = 207
        Me.LoadShrink.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.LoadShrink, "Load settings from ShrinkSettings.ini")
        Me.LoadShrink.UseVisualStyleBackColor = True
        '
        'SaveShrink
        '
        Me.SaveShrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SaveShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveShrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.SaveShrink.Location = New System.Drawing.Point(61, 13)
        Me.SaveShrink.Name = "SaveShrink"
        Me.SaveShrink.Size = New System.Drawing.Size(56, 27)
        Me.SaveShrink.TabIndex = 206
        Me.SaveShrink.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.SaveShrink, "Save settings from ShrinkSettings.ini")
        Me.SaveShrink.UseVisualStyleBackColor = True
        '
        'DefFontsBox
        '
        Me.DefFontsBox.Controls.Add(Me.Emoji)
        Me.DefFontsBox.Controls.Add(Me.Latin)
        Me.DefFontsBox.Controls.Add(Me.Monotype)
        Me.DefFontsBox.Controls.Add(Me.ThaiFont)
        Me.DefFontsBox.Controls.Add(Me.GlobalFont)
        Me.DefFontsBox.Controls.Add(Me.JapaneseFont)
        Me.DefFontsBox.Controls.Add(Me.Indic)
        Me.DefFontsBox.Controls.Add(Me.ArabicFont)
        Me.DefFontsBox.Controls.Add(Me.Arial)
        Me.DefFontsBox.Controls.Add(Me.Georgia)
        Me.DefFontsBox.Controls.Add(Me.Tahoma)
        Me.DefFontsBox.Controls.Add(Me.RemoveFonts)
        Me.DefFontsBox.Controls.Add(Me.Courier)
        Me.DefFontsBox.Controls.Add(Me.Misc)
        Me.DefFontsBox.Controls.Add(Me.Times)
        Me.DefFontsBox.Controls.Add(Me.European)
        Me.DefFontsBox.Controls.Add(Me.Verdana)
        Me.DefFontsBox.Controls.Add(Me.Trebuchet)
        Me.DefFontsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.DefFontsBox.Location = New System.Drawing.Point(316, 1)
        Me.DefFontsBox.Name = "DefFontsBox"
        Me.DefFontsBox.Size = New System.Drawing.Size(248, 126)
        Me.DefFontsBox.TabIndex = 211
        Me.DefFontsBox.TabStop = False
        Me.DefFontsBox.Text = "Fonts:"
        '
        'Emoji
        '
        Me.Emoji.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Emoji.AutoSize = True
        Me.Emoji.Checked = Global.IxveRen.My.MySettings.Default.Emoji
        Me.Emoji.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Emoji", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Emoji.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emoji.Location = New System.Drawing.Point(6, 85)
        Me.Emoji.Name = "Emoji"
        Me.Emoji.Size = New System.Drawing.Size(51, 17)
        Me.Emoji.TabIndex = 28
        Me.Emoji.Text = "Emoji"
        Me.ToolTip1.SetToolTip(Me.Emoji, "BlackBerry Bitmap Emoji Font Library")
        Me.Emoji.UseVisualStyleBackColor = True
        '
        'Latin
        '
        Me.Latin.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Latin.AutoSize = True
        Me.Latin.Checked = Global.IxveRen.My.MySettings.Default.Latin
        Me.Latin.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Latin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Latin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Latin.Location = New System.Drawing.Point(85, 85)
        Me.Latin.Name = "Latin"
        Me.Latin.Size = New System.Drawing.Size(49, 17)
        Me.Latin.TabIndex = 27
        Me.Latin.Text = "Latin"
        Me.ToolTip1.SetToolTip(Me.Latin, "Latin Truetype fonts")
        Me.Latin.UseVisualStyleBackColor = True
        '
        'Monotype
        '
        Me.Monotype.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Monotype.AutoSize = True
        Me.Monotype.Checked = Global.IxveRen.My.MySettings.Default.Monotype
        Me.Monotype.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Monotype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Monotype.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monotype.Location = New System.Drawing.Point(160, 14)
        Me.Monotype.Name = "Monotype"
        Me.Monotype.Size = New System.Drawing.Size(73, 17)
        Me.Monotype.TabIndex = 26
        Me.Monotype.Text = "Monotype"
        Me.ToolTip1.SetToolTip(Me.Monotype, "Monotype font [required for CJK]")
        Me.Monotype.UseVisualStyleBackColor = True
        '
        'ThaiFont
        '
        Me.ThaiFont.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.ThaiFont.AutoSize = True
        Me.ThaiFont.Checked = Global.IxveRen.My.MySettings.Default.ThaiFont
        Me.ThaiFont.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "ThaiFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ThaiFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThaiFont.Location = New System.Drawing.Point(160, 52)
        Me.ThaiFont.Name = "ThaiFont"
        Me.ThaiFont.Size = New System.Drawing.Size(47, 17)
        Me.ThaiFont.TabIndex = 25
        Me.ThaiFont.Text = "Thai"
        Me.ToolTip1.SetToolTip(Me.ThaiFont, "Thai fonts [required for Thai]")
        Me.ThaiFont.UseVisualStyleBackColor = True
        '
        'GlobalFont
        '
        Me.GlobalFont.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.GlobalFont.AutoSize = True
        Me.GlobalFont.Checked = Global.IxveRen.My.MySettings.Default.GlobalFont
        Me.GlobalFont.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "GlobalFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GlobalFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlobalFont.Location = New System.Drawing.Point(85, 17)
        Me.GlobalFont.Name = "GlobalFont"
        Me.GlobalFont.Size = New System.Drawing.Size(56, 17)
        Me.GlobalFont.TabIndex = 24
        Me.GlobalFont.Text = "Global"
        Me.ToolTip1.SetToolTip(Me.GlobalFont, "Global fonts [required for CJK]")
        Me.GlobalFont.UseVisualStyleBackColor = True
        '
        'JapaneseFont
        '
        Me.JapaneseFont.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.JapaneseFont.AutoSize = True
        Me.JapaneseFont.Checked = Global.IxveRen.My.MySettings.Default.JapaneseFont
        Me.JapaneseFont.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "JapaneseFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.JapaneseFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JapaneseFont.Location = New System.Drawing.Point(85, 67)
        Me.JapaneseFont.Name = "JapaneseFont"
        Me.JapaneseFont.Size = New System.Drawing.Size(72, 17)
        Me.JapaneseFont.TabIndex = 23
        Me.JapaneseFont.Text = "Japanese"
        Me.ToolTip1.SetToolTip(Me.JapaneseFont, "Japanese fonts [required for Japenese]")
        Me.JapaneseFont.UseVisualStyleBackColor = True
        '
        'Indic
        '
        Me.Indic.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Indic.AutoSize = True
        Me.Indic.Checked = Global.IxveRen.My.MySettings.Default.Indic
        Me.Indic.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Indic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Indic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Indic.Location = New System.Drawing.Point(85, 50)
        Me.Indic.Name = "Indic"
        Me.Indic.Size = New System.Drawing.Size(49, 17)
        Me.Indic.TabIndex = 22
        Me.Indic.Text = "Indic"
        Me.ToolTip1.SetToolTip(Me.Indic, "Indic fonts [required for CJK ]")
        Me.Indic.UseVisualStyleBackColor = True
        '
        'ArabicFont
        '
        Me.ArabicFont.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.ArabicFont.AutoSize = True
        Me.ArabicFont.Checked = Global.IxveRen.My.MySettings.Default.Arabic
        Me.ArabicFont.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Arabic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ArabicFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArabicFont.Location = New System.Drawing.Point(6, 34)
        Me.ArabicFont.Name = "ArabicFont"
        Me.ArabicFont.Size = New System.Drawing.Size(56, 17)
        Me.ArabicFont.TabIndex = 21
        Me.ArabicFont.Text = "Arabic"
        Me.ToolTip1.SetToolTip(Me.ArabicFont, "Arabic fonts/keypad")
        Me.ArabicFont.UseVisualStyleBackColor = True
        '
        'Arial
        '
        Me.Arial.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Arial.AutoSize = True
        Me.Arial.Checked = Global.IxveRen.My.MySettings.Default.Arial
        Me.Arial.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Arial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Arial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Arial.Location = New System.Drawing.Point(6, 50)
        Me.Arial.Name = "Arial"
        Me.Arial.Size = New System.Drawing.Size(46, 17)
        Me.Arial.TabIndex = 20
        Me.Arial.Text = "Arial"
        Me.ToolTip1.SetToolTip(Me.Arial, "Arial font")
        Me.Arial.UseVisualStyleBackColor = True
        '
        'Georgia
        '
        Me.Georgia.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Georgia.AutoSize = True
        Me.Georgia.Checked = Global.IxveRen.My.MySettings.Default.Georgia
        Me.Georgia.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Georgia", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Georgia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Georgia.Location = New System.Drawing.Point(85, 34)
        Me.Georgia.Name = "Georgia"
        Me.Georgia.Size = New System.Drawing.Size(63, 17)
        Me.Georgia.TabIndex = 19
        Me.Georgia.Text = "Georgia"
    End Sub


End Class
