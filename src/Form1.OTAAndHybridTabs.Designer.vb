Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'Vendor
        '
        Me.Vendor.Size = New System.Drawing.Size(51, 13)
        Me.Vendor.TabIndex = 95
        Me.Vendor.Text = "Vendor:"
        '
        'CaJVersion
        '
        Me.CaJVersion.AutoSize = True
        Me.CaJVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaJVersion.Location = New System.Drawing.Point(76, 144)
        Me.CaJVersion.Name = "CaJVersion"
        Me.CaJVersion.Size = New System.Drawing.Size(53, 13)
        Me.CaJVersion.TabIndex = 93
        Me.CaJVersion.Text = "Version:"
        '
        'AppName
        '
        Me.AppName.AutoSize = True
        Me.AppName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppName.Location = New System.Drawing.Point(76, 25)
        Me.AppName.Name = "AppName"
        Me.AppName.Size = New System.Drawing.Size(110, 13)
        Me.AppName.TabIndex = 92
        Me.AppName.Text = "Application Name:"
        '
        'OTADownloader
        '
        Me.OTADownloader.BackColor = System.Drawing.SystemColors.Control
        Me.OTADownloader.Controls.Add(Me.GroupBox8)
        Me.OTADownloader.Controls.Add(Me.SaveToGroupBox)
        Me.OTADownloader.Controls.Add(Me.URL2OTAGroupBox)
        Me.OTADownloader.Controls.Add(Me.OTAHelp)
        Me.OTADownloader.Controls.Add(Me.OTAProgressBar)
        Me.OTADownloader.Controls.Add(Me.OTAFiles)
        Me.OTADownloader.Controls.Add(Me.OTAInfoBox)
        Me.OTADownloader.Location = New System.Drawing.Point(4, 22)
        Me.OTADownloader.Name = "OTADownloader"
        Me.OTADownloader.Padding = New System.Windows.Forms.Padding(3)
        Me.OTADownloader.Size = New System.Drawing.Size(838, 534)
        Me.OTADownloader.TabIndex = 4
        Me.OTADownloader.Text = "OTA Downloader"
        Me.ToolTip1.SetToolTip(Me.OTADownloader, "For all your OTA Downloading needs!")
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.OTAOS)
        Me.GroupBox8.Controls.Add(Me.OTADevice)
        Me.GroupBox8.Controls.Add(Me.TextBox9)
        Me.GroupBox8.Controls.Add(Me.TextBox3)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.GroupBox8.Location = New System.Drawing.Point(11, 419)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(268, 82)
        Me.GroupBox8.TabIndex = 279
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Advanced Options:"
        Me.GroupBox8.Visible = False
        '
        'OTAOS
        '
        Me.OTAOS.Location = New System.Drawing.Point(67, 47)
        Me.OTAOS.Name = "OTAOS"
        Me.OTAOS.Size = New System.Drawing.Size(193, 22)
        Me.OTAOS.TabIndex = 282
        Me.OTAOS.Text = "Enter an OS (ex. 7.0.0.474)"
        Me.ToolTip1.SetToolTip(Me.OTAOS, "File Name")
        '
        'OTADevice
        '
        Me.OTADevice.Location = New System.Drawing.Point(67, 21)
        Me.OTADevice.Name = "OTADevice"
        Me.OTADevice.Size = New System.Drawing.Size(193, 22)
        Me.OTADevice.TabIndex = 281
        Me.OTADevice.Text = "Enter a Device # (ex. 9810)"
        Me.ToolTip1.SetToolTip(Me.OTADevice, "Enter a Device # (ex. 9810)")
        '
        'TextBox9
        '
        Me.TextBox9.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TextBox9.Location = New System.Drawing.Point(6, 48)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(55, 17)
        Me.TextBox9.TabIndex = 280
        Me.TextBox9.Text = "OS:"
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TextBox3.Location = New System.Drawing.Point(6, 21)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(55, 17)
        Me.TextBox3.TabIndex = 278
        Me.TextBox3.Text = "Device:"
        '
        'SaveToGroupBox
        '
        Me.SaveToGroupBox.Controls.Add(Me.OpenOTAFolder)
        Me.SaveToGroupBox.Controls.Add(Me.OTASave)
        Me.SaveToGroupBox.Controls.Add(Me.OTABrowse)
        Me.SaveToGroupBox.Location = New System.Drawing.Point(122, 77)
        Me.SaveToGroupBox.Name = "SaveToGroupBox"
        Me.SaveToGroupBox.Size = New System.Drawing.Size(598, 65)
        Me.SaveToGroupBox.TabIndex = 276
        Me.SaveToGroupBox.TabStop = False
        Me.SaveToGroupBox.Text = "Save To:"
        '
        'OpenOTAFolder
        '
        Me.OpenOTAFolder.AutoSize = True
        Me.OpenOTAFolder.Checked = My.MySettings.Default.OpenOTAFolder
        Me.OpenOTAFolder.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OpenOTAFolder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OpenOTAFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenOTAFolder.Location = New System.Drawing.Point(6, 42)
        Me.OpenOTAFolder.Name = "OpenOTAFolder"
        Me.OpenOTAFolder.Size = New System.Drawing.Size(214, 17)
        Me.OpenOTAFolder.TabIndex = 274
        Me.OpenOTAFolder.Text = "Open Save folder when complete"
        Me.ToolTip1.SetToolTip(Me.OpenOTAFolder, "Open Save folder when complete")
        Me.OpenOTAFolder.UseVisualStyleBackColor = True
        '
        'OTASave
        '
        Me.OTASave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTASave.Location = New System.Drawing.Point(6, 17)
        Me.OTASave.Name = "OTASave"
        Me.OTASave.Size = New System.Drawing.Size(585, 20)
        Me.OTASave.TabIndex = 269
        Me.OTASave.Text = "Browse for Save To folder..."
        '
        'OTABrowse
        '
        Me.OTABrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OTABrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTABrowse.Location = New System.Drawing.Point(492, 38)
        Me.OTABrowse.Name = "OTABrowse"
        Me.OTABrowse.Size = New System.Drawing.Size(99, 24)
        Me.OTABrowse.TabIndex = 188
        Me.OTABrowse.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.OTABrowse, "Browse for Save Folder")
        Me.OTABrowse.UseVisualStyleBackColor = True
        '
        'URL2OTAGroupBox
        '
        Me.URL2OTAGroupBox.Controls.Add(Me.OTALink)
        Me.URL2OTAGroupBox.Controls.Add(Me.DownloadOTA)
        Me.URL2OTAGroupBox.Controls.Add(Me.Convert2Alx)
        Me.URL2OTAGroupBox.Location = New System.Drawing.Point(122, 6)
        Me.URL2OTAGroupBox.Name = "URL2OTAGroupBox"
        Me.URL2OTAGroupBox.Size = New System.Drawing.Size(598, 70)
        Me.URL2OTAGroupBox.TabIndex = 275
        Me.URL2OTAGroupBox.TabStop = False
        Me.URL2OTAGroupBox.Text = "URL To OTA (.jad):"
        '
        'OTALink
        '
        Me.OTALink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTALink.Location = New System.Drawing.Point(5, 17)
        Me.OTALink.Name = "OTALink"
        Me.OTALink.Size = New System.Drawing.Size(586, 20)
        Me.OTALink.TabIndex = 187
        Me.OTALink.Text = "Enter OTA link ending with .jad"
        '
        'DownloadOTA
        '
        Me.DownloadOTA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DownloadOTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownloadOTA.Location = New System.Drawing.Point(433, 40)
        Me.DownloadOTA.Name = "DownloadOTA"
        Me.DownloadOTA.Size = New System.Drawing.Size(159, 25)
        Me.DownloadOTA.TabIndex = 188
        Me.DownloadOTA.Text = "Download OTA"
        Me.ToolTip1.SetToolTip(Me.DownloadOTA, "Download OTA")
        Me.DownloadOTA.UseVisualStyleBackColor = True
        '
        'Convert2Alx
        '
        Me.Convert2Alx.AutoSize = True
        Me.Convert2Alx.Checked = My.MySettings.Default.Convert2Alx
        Me.Convert2Alx.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Convert2Alx", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Convert2Alx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Convert2Alx.Location = New System.Drawing.Point(5, 40)
        Me.Convert2Alx.Name = "Convert2Alx"
        Me.Convert2Alx.Size = New System.Drawing.Size(198, 17)
        Me.Convert2Alx.TabIndex = 273
        Me.Convert2Alx.Text = "Convert to .alx when complete"
        Me.ToolTip1.SetToolTip(Me.Convert2Alx, "Convert to .alx when complete")
        Me.Convert2Alx.UseVisualStyleBackColor = True
        '
        'OTAHelp
        '
        Me.OTAHelp.AutoSize = True
        Me.OTAHelp.Location = New System.Drawing.Point(797, 519)
        Me.OTAHelp.Name = "OTAHelp"
        Me.OTAHelp.Size = New System.Drawing.Size(33, 13)
        Me.OTAHelp.TabIndex = 274
        Me.OTAHelp.TabStop = True
        Me.OTAHelp.Text = "Help"
        '
        'OTAProgressBar
        '
        Me.OTAProgressBar.Location = New System.Drawing.Point(122, 507)
        Me.OTAProgressBar.MarqueeAnimationSpeed = 0
        Me.OTAProgressBar.Name = "OTAProgressBar"
        Me.OTAProgressBar.Size = New System.Drawing.Size(598, 18)
        Me.OTAProgressBar.TabIndex = 268
        '
        'OTAFiles
        '
        Me.OTAFiles.FormattingEnabled = True
        Me.OTAFiles.Location = New System.Drawing.Point(122, 264)
        Me.OTAFiles.Name = "OTAFiles"
        Me.OTAFiles.Size = New System.Drawing.Size(598, 238)
        Me.OTAFiles.TabIndex = 267
        Me.ToolTip1.SetToolTip(Me.OTAFiles, "Files being downloaded in the OTA")
        '
        'OTAInfoBox
        '
        Me.OTAInfoBox.Controls.Add(Me.OTADesc)
        Me.OTAInfoBox.Controls.Add(Me.OTANameTitle)
        Me.OTAInfoBox.Controls.Add(Me.OTAVersionTitle)
        Me.OTAInfoBox.Controls.Add(Me.OTAVendorTitle)
        Me.OTAInfoBox.Controls.Add(Me.OTADescTitle)
        Me.OTAInfoBox.Controls.Add(Me.OTAVersion)
        Me.OTAInfoBox.Controls.Add(Me.OTAName)
        Me.OTAInfoBox.Controls.Add(Me.OTAVendor)
        Me.OTAInfoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTAInfoBox.Location = New System.Drawing.Point(122, 142)
        Me.OTAInfoBox.Name = "OTAInfoBox"
        Me.OTAInfoBox.Size = New System.Drawing.Size(598, 116)
        Me.OTAInfoBox.TabIndex = 266
        Me.OTAInfoBox.TabStop = False
        Me.OTAInfoBox.Text = "OTA Info:"
        Me.ToolTip1.SetToolTip(Me.OTAInfoBox, "OTA Info")
        '
        'OTADesc
        '
        Me.OTADesc.BackColor = System.Drawing.SystemColors.Control
        Me.OTADesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OTADesc.Location = New System.Drawing.Point(97, 66)
        Me.OTADesc.Name = "OTADesc"
        Me.OTADesc.Size = New System.Drawing.Size(496, 45)
        Me.OTADesc.TabIndex = 267
        Me.OTADesc.Text = ""
        '
        'OTANameTitle
        '
        Me.OTANameTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.OTANameTitle.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OTANameTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OTANameTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTANameTitle.Location = New System.Drawing.Point(6, 18)
        Me.OTANameTitle.Name = "OTANameTitle"
        Me.OTANameTitle.ReadOnly = True
        Me.OTANameTitle.Size = New System.Drawing.Size(48, 15)
        Me.OTANameTitle.TabIndex = 234
        Me.OTANameTitle.Text = "Name:"
        '
        'OTAVersionTitle
        '
        Me.OTAVersionTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.OTAVersionTitle.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OTAVersionTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OTAVersionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTAVersionTitle.Location = New System.Drawing.Point(6, 34)
        Me.OTAVersionTitle.Name = "OTAVersionTitle"
        Me.OTAVersionTitle.ReadOnly = True
        Me.OTAVersionTitle.Size = New System.Drawing.Size(61, 15)
        Me.OTAVersionTitle.TabIndex = 225
        Me.OTAVersionTitle.Text = "Version:"
        '
        'OTAVendorTitle
        '
        Me.OTAVendorTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.OTAVendorTitle.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OTAVendorTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OTAVendorTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTAVendorTitle.Location = New System.Drawing.Point(6, 50)
        Me.OTAVendorTitle.Name = "OTAVendorTitle"
        Me.OTAVendorTitle.ReadOnly = True
        Me.OTAVendorTitle.Size = New System.Drawing.Size(56, 15)
        Me.OTAVendorTitle.TabIndex = 226
        Me.OTAVendorTitle.Text = "Vendor:"
        '
        'OTADescTitle
        '
        Me.OTADescTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.OTADescTitle.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OTADescTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OTADescTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTADescTitle.Location = New System.Drawing.Point(5, 66)
        Me.OTADescTitle.Name = "OTADescTitle"
        Me.OTADescTitle.ReadOnly = True
        Me.OTADescTitle.Size = New System.Drawing.Size(91, 15)
        Me.OTADescTitle.TabIndex = 227
        Me.OTADescTitle.Text = "Description:"
        '
        'OTAVersion
        '
        Me.OTAVersion.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.OTAVersion.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OTAVersion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OTAVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.OTAVersion.Location = New System.Drawing.Point(97, 34)
        Me.OTAVersion.Name = "OTAVersion"
        Me.OTAVersion.ReadOnly = True
        Me.OTAVersion.Size = New System.Drawing.Size(496, 15)
        Me.OTAVersion.TabIndex = 235
        '
        'OTAName
        '
        Me.OTAName.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.OTAName.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OTAName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OTAName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.OTAName.Location = New System.Drawing.Point(97, 18)
        Me.OTAName.Name = "OTAName"
        Me.OTAName.ReadOnly = True
        Me.OTAName.Size = New System.Drawing.Size(496, 15)
        Me.OTAName.TabIndex = 243
        '
        'OTAVendor
        '
        Me.OTAVendor.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.OTAVendor.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OTAVendor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OTAVendor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.OTAVendor.Location = New System.Drawing.Point(97, 50)
        Me.OTAVendor.Name = "OTAVendor"
        Me.OTAVendor.ReadOnly = True
        Me.OTAVendor.Size = New System.Drawing.Size(496, 15)
        Me.OTAVendor.TabIndex = 244
        '
        'BaHTab
        '
        Me.BaHTab.BackColor = System.Drawing.SystemColors.Control
        Me.BaHTab.Controls.Add(Me.BaHInstallList)
        Me.BaHTab.Controls.Add(Me.InstallBuiltHybrid)
        Me.BaHTab.Controls.Add(Me.RestoreJava)
        Me.BaHTab.Controls.Add(Me.BaHHelp)
        Me.BaHTab.Controls.Add(Me.OfflineMode)
        Me.BaHTab.Controls.Add(Me.SwapList)
        Me.BaHTab.Controls.Add(Me.VIPOnly)
        Me.BaHTab.Controls.Add(Me.RadioSwapBox)
        Me.BaHTab.Controls.Add(Me.BaHBreakdown)
        Me.BaHTab.Controls.Add(Me.MediaBox)
        Me.BaHTab.Controls.Add(Me.BrowserBox)
        Me.BaHTab.Controls.Add(Me.BaHProgressBar)
        Me.BaHTab.Controls.Add(Me.PlazmicBox)
        Me.BaHTab.Controls.Add(Me.PLBox)
        Me.BaHTab.Controls.Add(Me.KeyboardBox)
        Me.BaHTab.Controls.Add(Me.FontsBox)
        Me.BaHTab.Controls.Add(Me.AppMgrBox)
        Me.BaHTab.Controls.Add(Me.GPSBox)
        Me.BaHTab.Controls.Add(Me.VidBox)
        Me.BaHTab.Controls.Add(Me.CamBox)
        Me.BaHTab.Controls.Add(Me.BTBox)
        Me.BaHTab.Controls.Add(Me.BuildHybrid)
        Me.BaHTab.Location = New System.Drawing.Point(4, 22)
        Me.BaHTab.Name = "BaHTab"
        Me.BaHTab.Padding = New System.Windows.Forms.Padding(3)
        Me.BaHTab.Size = New System.Drawing.Size(838, 534)
        Me.BaHTab.TabIndex = 3
        Me.BaHTab.Text = "Build-A-Hybrid"
        Me.ToolTip1.SetToolTip(Me.BaHTab, "For all your Hybrid Building needs!")
        '
        'BaHInstallList
        '
        Me.BaHInstallList.AllowDrop = True
        Me.BaHInstallList.FormattingEnabled = True
        Me.BaHInstallList.Location = New System.Drawing.Point(783, 410)
        Me.BaHInstallList.Name = "BaHInstallList"
        Me.BaHInstallList.Size = New System.Drawing.Size(38, 17)
        Me.BaHInstallList.TabIndex = 275
        Me.BaHInstallList.Visible = False
        '
        'InstallBuiltHybrid
        '
        Me.InstallBuiltHybrid.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.InstallBuiltHybrid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstallBuiltHybrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.InstallBuiltHybrid.Location = New System.Drawing.Point(282, 400)
        Me.InstallBuiltHybrid.Name = "InstallBuiltHybrid"
        Me.InstallBuiltHybrid.Size = New System.Drawing.Size(135, 29)
        Me.InstallBuiltHybrid.TabIndex = 274
        Me.InstallBuiltHybrid.Text = "Install Hybrid"
        Me.ToolTip1.SetToolTip(Me.InstallBuiltHybrid, "Install Hybrid")
        Me.InstallBuiltHybrid.UseVisualStyleBackColor = True
        '
        'RestoreJava
        '
        Me.RestoreJava.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.RestoreJava.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RestoreJava.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RestoreJava.Location = New System.Drawing.Point(423, 400)
        Me.RestoreJava.Name = "RestoreJava"
        Me.RestoreJava.Size = New System.Drawing.Size(135, 29)
        Me.RestoreJava.TabIndex = 272
        Me.RestoreJava.Text = "Restore Java"
        Me.ToolTip1.SetToolTip(Me.RestoreJava, "Restore your Backup Java")
        Me.RestoreJava.UseVisualStyleBackColor = True
        '
        'BaHHelp
        '
        Me.BaHHelp.AutoSize = True
        Me.BaHHelp.Location = New System.Drawing.Point(797, 519)
        Me.BaHHelp.Name = "BaHHelp"
        Me.BaHHelp.Size = New System.Drawing.Size(33, 13)
        Me.BaHHelp.TabIndex = 271
        Me.BaHHelp.TabStop = True
        Me.BaHHelp.Text = "Help"
        '
        'OfflineMode
        '
        Me.OfflineMode.AutoSize = True
        Me.OfflineMode.Location = New System.Drawing.Point(89, 474)
        Me.OfflineMode.Name = "OfflineMode"
        Me.OfflineMode.Size = New System.Drawing.Size(98, 17)
        Me.OfflineMode.TabIndex = 270
        Me.OfflineMode.Text = "Offline Mode"
        Me.ToolTip1.SetToolTip(Me.OfflineMode, "Offline Mode using only local OS folders")
        Me.OfflineMode.UseVisualStyleBackColor = True
        '
        'SwapList
        '
        Me.SwapList.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SwapList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SwapList.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SwapList.Location = New System.Drawing.Point(612, 462)
        Me.SwapList.Name = "SwapList"
        Me.SwapList.Size = New System.Drawing.Size(135, 29)
        Me.SwapList.TabIndex = 269
        Me.SwapList.Text = "File Swapper"
        Me.ToolTip1.SetToolTip(Me.SwapList, "File Swapper")
        Me.SwapList.UseVisualStyleBackColor = True
        '
        'VIPOnly
        '
        Me.VIPOnly.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.VIPOnly.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.VIPOnly.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VIPOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.VIPOnly.Location = New System.Drawing.Point(197, 217)
        Me.VIPOnly.Name = "VIPOnly"
        Me.VIPOnly.ReadOnly = True
        Me.VIPOnly.Size = New System.Drawing.Size(443, 22)
        Me.VIPOnly.TabIndex = 266
        Me.VIPOnly.Text = "This portion of BBHybrids Tool is V.I.P. Only"
        Me.VIPOnly.Visible = False
        '
        'RadioSwapBox
        '
        Me.RadioSwapBox.Controls.Add(Me.ComboBox8900)
        Me.RadioSwapBox.Controls.Add(Me.ComboBox9520)
        Me.RadioSwapBox.Controls.Add(Me.ComboBox9550)
        Me.RadioSwapBox.Controls.Add(Me.ComboBox9700)
        Me.RadioSwapBox.Controls.Add(Me.ComboBox9630)
        Me.RadioSwapBox.Controls.Add(Me.ComboBox9000)
        Me.RadioSwapBox.Controls.Add(Me.ComboBox8520)
        Me.RadioSwapBox.Controls.Add(Me.ComboBox8330)
        Me.RadioSwapBox.Controls.Add(Me.Swap)
        Me.RadioSwapBox.Controls.Add(Me.ComboBox9530)
        Me.RadioSwapBox.Controls.Add(Me.ComboBox9500)
        Me.RadioSwapBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadioSwapBox.Location = New System.Drawing.Point(630, 144)
        Me.RadioSwapBox.Name = "RadioSwapBox"
        Me.RadioSwapBox.Size = New System.Drawing.Size(200, 75)
        Me.RadioSwapBox.TabIndex = 202
        Me.RadioSwapBox.TabStop = False
        Me.RadioSwapBox.Text = "Radio/Platform:"
        '
        'ComboBox8900
        '
        Me.ComboBox8900.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.ComboBox8900.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8900.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8900.FormattingEnabled = True
        Me.ComboBox8900.Items.AddRange(New Object() {"Leave It!", "5.0.0.190", "5.0.0.238", "5.0.0.411", "5.0.0.610", "5.0.0.681"})
        Me.ComboBox8900.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox8900.Name = "ComboBox8900"
        Me.ComboBox8900.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox8900.TabIndex = 197
        Me.ComboBox8900.Visible = False
        '
        'ComboBox9520
        '
        Me.ComboBox9520.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.ComboBox9520.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9520.FormattingEnabled = True
        Me.ComboBox9520.Items.AddRange(New Object() {"Leave It!", "5.0.0.183", "5.0.0.306", "5.0.0.341", "5.0.0.402", "5.0.0.428", "5.0.0.436", "5.0.0.497"})
        Me.ComboBox9520.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox9520.Name = "ComboBox9520"
        Me.ComboBox9520.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox9520.TabIndex = 196
        Me.ComboBox9520.Visible = False
        '
        'ComboBox9550
        '
        Me.ComboBox9550.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.ComboBox9550.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9550.FormattingEnabled = True
        Me.ComboBox9550.Items.AddRange(New Object() {"Leave It!", "5.0.0.451", "5.0.0.428", "5.0.0.320", "5.0.0.287", "5.0.0.277"})
        Me.ComboBox9550.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox9550.Name = "ComboBox9550"
        Me.ComboBox9550.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox9550.TabIndex = 195
        Me.ComboBox9550.Visible = False
        '
        'ComboBox9700
        '
        Me.ComboBox9700.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.ComboBox9700.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9700.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9700.FormattingEnabled = True
        Me.ComboBox9700.Items.AddRange(New Object() {"Leave It!", "5.0.0.442", "5.0.0.423", "5.0.0.421", "5.0.0.415", "5.0.0.405", "5.0.0.371", "5.0.0.351", "5.0.0.344", "5.0.0.330", "5.0.0.296", "5.0.0.208"})
        Me.ComboBox9700.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox9700.Name = "ComboBox9700"
        Me.ComboBox9700.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox9700.TabIndex = 194
        Me.ComboBox9700.Visible = False
        '
        'ComboBox9630
        '
        Me.ComboBox9630.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.ComboBox9630.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9630.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9630.FormattingEnabled = True
        Me.ComboBox9630.Items.AddRange(New Object() {"Leave It!", "5.0.0.530", "5.0.0.484", "5.0.0.419", "5.0.0.230", "5.0.0.191", "5.0.0.140", "4.7.1.53", "4.7.1.42", "4.7.1.40"})
        Me.ComboBox9630.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox9630.Name = "ComboBox9630"
        Me.ComboBox9630.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox9630.TabIndex = 193
        Me.ComboBox9630.Visible = False
        '
        'ComboBox9000
        '
        Me.ComboBox9000.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.ComboBox9000.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9000.FormattingEnabled = True
        Me.ComboBox9000.Items.AddRange(New Object() {"Leave It!", "4.6.0.282", "4.6.0.297", "4.6.0.301", "5.0.0.90", "5.0.0.100", "5.0.0.190", "5.0.0.238", "5.0.0.314", "5.0.0.348", "5.0.0.411", "5.0.0.464", "5.0.0.509"})
        Me.ComboBox9000.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox9000.Name = "ComboBox9000"
        Me.ComboBox9000.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox9000.TabIndex = 192
        Me.ComboBox9000.Visible = False
        '
        'ComboBox8520
        '
        Me.ComboBox8520.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.ComboBox8520.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8520.FormattingEnabled = True
        Me.ComboBox8520.Items.AddRange(New Object() {"Leave It!", "4.6.1.272", "4.6.1.286", "4.6.1.305"})
        Me.ComboBox8520.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox8520.Name = "ComboBox8520"
        Me.ComboBox8520.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox8520.TabIndex = 191
        Me.ComboBox8520.Visible = False
        '
        'ComboBox8330
        '
        Me.ComboBox8330.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.ComboBox8330.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8330.FormattingEnabled = True
        Me.ComboBox8330.Items.AddRange(New Object() {"Leave It!", "4.5.0.131", "4.5.0.160", "4.5.0.169", "5.0.0.230"})
        Me.ComboBox8330.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox8330.Name = "ComboBox8330"
        Me.ComboBox8330.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox8330.TabIndex = 190
        Me.ComboBox8330.Visible = False
        '
        'Swap
        '
        Me.Swap.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Swap.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Swap.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Swap.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Swap.Location = New System.Drawing.Point(3, 47)
        Me.Swap.Name = "Swap"
        Me.Swap.Size = New System.Drawing.Size(194, 25)
        Me.Swap.TabIndex = 182
        Me.Swap.Text = "Swap My Radio!"
        Me.ToolTip1.SetToolTip(Me.Swap, "Swap your radio")
        Me.Swap.UseVisualStyleBackColor = True
        '
        'ComboBox9530
        '
        Me.ComboBox9530.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.ComboBox9530.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9530.FormattingEnabled = True
        Me.ComboBox9530.Items.AddRange(New Object() {"Leave It!", "5.0.0.140", "5.0.0.154", "5.0.0.191", "5.0.0.230", "5.0.0.328", "5.0.0.419", "4.7.0.90", "4.7.0.109", "4.7.0.113", "4.7.0.114", "4.7.0.122", "4.7.0.132", "4.7.0.141", "4.7.0.148", "4.7.0.151", "4.7.0.167"})
        Me.ComboBox9530.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox9530.Name = "ComboBox9530"
        Me.ComboBox9530.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox9530.TabIndex = 187
        Me.ComboBox9530.Visible = False
        '
        'ComboBox9500
        '
        Me.ComboBox9500.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9500.FormattingEnabled = True
        Me.ComboBox9500.Items.AddRange(New Object() {"Leave It!", "5.0.0.92", "5.0.0.140", "5.0.0.154", "5.0.0.216", "5.0.0.328", "5.0.0.402", "5.0.0.425", "4.7.0.87", "4.7.0.90", "4.7.0.100", "4.7.0.108", "4.7.0.109", "4.7.0.122", "4.7.0.131", "4.7.0.141", "4.7.0.148", "4.7.0.151", "4.7.0.164", "4.7.0.167", "4.7.0.173", "4.7.0.181"})
        Me.ComboBox9500.Location = New System.Drawing.Point(3, 22)
        Me.ComboBox9500.Name = "ComboBox9500"
        Me.ComboBox9500.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox9500.TabIndex = 186
        Me.ComboBox9500.Visible = False
        '
        'BaHBreakdown
        '
        Me.BaHBreakdown.Controls.Add(Me.TextBox13)
        Me.BaHBreakdown.Controls.Add(Me.AppMgrtitle)
        Me.BaHBreakdown.Controls.Add(Me.BluetoothTitle)
        Me.BaHBreakdown.Controls.Add(Me.TextBox20)
        Me.BaHBreakdown.Controls.Add(Me.TextBox6)
        Me.BaHBreakdown.Controls.Add(Me.TextBox8)
        Me.BaHBreakdown.Controls.Add(Me.FontText)
        Me.BaHBreakdown.Controls.Add(Me.KeyboardTitle)
        Me.BaHBreakdown.Controls.Add(Me.TextBox19)
        Me.BaHBreakdown.Controls.Add(Me.AppMgr)
        Me.BaHBreakdown.Controls.Add(Me.Voice)
        Me.BaHBreakdown.Controls.Add(Me.TextBox11)
        Me.BaHBreakdown.Controls.Add(Me.VideoRecorderText)
        Me.BaHBreakdown.Controls.Add(Me.TextBox15)
        Me.BaHBreakdown.Controls.Add(Me.ProcessLauncher)
        Me.BaHBreakdown.Controls.Add(Me.TextBox14)
        Me.BaHBreakdown.Controls.Add(Me.PlazmicText)
        Me.BaHBreakdown.Controls.Add(Me.TextBox16)
        Me.BaHBreakdown.Controls.Add(Me.MediaTxt)
        Me.BaHBreakdown.Controls.Add(Me.TextBox18)
        Me.BaHBreakdown.Controls.Add(Me.KeyboardText)
        Me.BaHBreakdown.Controls.Add(Me.Radio)
        Me.BaHBreakdown.Controls.Add(Me.GPSText)
        Me.BaHBreakdown.Controls.Add(Me.BluetoothText)
        Me.BaHBreakdown.Controls.Add(Me.CameraText)
        Me.BaHBreakdown.Controls.Add(Me.BrowserTxt)
        Me.BaHBreakdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.BaHBreakdown.Location = New System.Drawing.Point(53, 245)
        Me.BaHBreakdown.Name = "BaHBreakdown"
        Me.BaHBreakdown.Size = New System.Drawing.Size(731, 137)
        Me.BaHBreakdown.TabIndex = 265
        Me.BaHBreakdown.TabStop = False
        Me.BaHBreakdown.Text = "Your Hybrid Build Breakdown:"
        '
        'TextBox13
        '
        Me.TextBox13.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox13.Location = New System.Drawing.Point(6, 21)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(64, 13)
        Me.TextBox13.TabIndex = 234
        Me.TextBox13.Text = "Radio:"
        '
        'AppMgrtitle
        '
        Me.AppMgrtitle.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AppMgrtitle.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AppMgrtitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AppMgrtitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.AppMgrtitle.Location = New System.Drawing.Point(6, 37)
        Me.AppMgrtitle.Name = "AppMgrtitle"
        Me.AppMgrtitle.ReadOnly = True
        Me.AppMgrtitle.Size = New System.Drawing.Size(81, 13)
        Me.AppMgrtitle.TabIndex = 225
        Me.AppMgrtitle.Text = "App Manager:"
        '
        'BluetoothTitle
        '
        Me.BluetoothTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BluetoothTitle.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BluetoothTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BluetoothTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BluetoothTitle.Location = New System.Drawing.Point(6, 53)
        Me.BluetoothTitle.Name = "BluetoothTitle"
        Me.BluetoothTitle.ReadOnly = True
        Me.BluetoothTitle.Size = New System.Drawing.Size(64, 13)
        Me.BluetoothTitle.TabIndex = 226
        Me.BluetoothTitle.Text = "Bluetooth:"
        '
        'TextBox20
        '
        Me.TextBox20.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox20.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox20.Location = New System.Drawing.Point(5, 69)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(51, 13)
        Me.TextBox20.TabIndex = 227
        Me.TextBox20.Text = "Browser:"
        '
        'TextBox6
        '
        Me.TextBox6.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox6.Location = New System.Drawing.Point(5, 85)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(51, 13)
        Me.TextBox6.TabIndex = 228
        Me.TextBox6.Text = "Camera:"
        '
        'TextBox8
        '
        Me.TextBox8.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox8.Location = New System.Drawing.Point(5, 119)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(51, 13)
        Me.TextBox8.TabIndex = 230
        Me.TextBox8.Text = "GPS:"
        '
        'FontText
        '
        Me.FontText.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.FontText.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.FontText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FontText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FontText.Location = New System.Drawing.Point(106, 102)
        Me.FontText.Name = "FontText"
        Me.FontText.ReadOnly = True
        Me.FontText.Size = New System.Drawing.Size(253, 13)
        Me.FontText.TabIndex = 259
        '
        'KeyboardTitle
        '
        Me.KeyboardTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.KeyboardTitle.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.KeyboardTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KeyboardTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.KeyboardTitle.Location = New System.Drawing.Point(368, 101)
        Me.KeyboardTitle.Name = "KeyboardTitle"
        Me.KeyboardTitle.ReadOnly = True
        Me.KeyboardTitle.Size = New System.Drawing.Size(103, 13)
        Me.KeyboardTitle.TabIndex = 231
        Me.KeyboardTitle.Text = "Virtual Keyboard:"
        Me.KeyboardTitle.Visible = False
        '
        'TextBox19
        '
        Me.TextBox19.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox19.Location = New System.Drawing.Point(6, 102)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(50, 13)
        Me.TextBox19.TabIndex = 258
        Me.TextBox19.Text = "Fonts:"
        '
        'AppMgr
        '
        Me.AppMgr.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AppMgr.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AppMgr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AppMgr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.AppMgr.Location = New System.Drawing.Point(107, 37)
        Me.AppMgr.Name = "AppMgr"
        Me.AppMgr.ReadOnly = True
        Me.AppMgr.Size = New System.Drawing.Size(253, 13)
        Me.AppMgr.TabIndex = 235
        '
        'Voice
        '
        Me.Voice.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Voice.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Voice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Voice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Voice.Location = New System.Drawing.Point(489, 85)
        Me.Voice.Name = "Voice"
        Me.Voice.ReadOnly = True
        Me.Voice.Size = New System.Drawing.Size(235, 13)
        Me.Voice.TabIndex = 257
        '
        'TextBox11
        '
        Me.TextBox11.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox11.Location = New System.Drawing.Point(368, 37)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(72, 13)
        Me.TextBox11.TabIndex = 236
        Me.TextBox11.Text = "Plazmic:"
        '
        'VideoRecorderText
        '
        Me.VideoRecorderText.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.VideoRecorderText.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.VideoRecorderText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VideoRecorderText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.VideoRecorderText.Location = New System.Drawing.Point(489, 69)
        Me.VideoRecorderText.Name = "VideoRecorderText"
        Me.VideoRecorderText.ReadOnly = True
        Me.VideoRecorderText.Size = New System.Drawing.Size(235, 13)
        Me.VideoRecorderText.TabIndex = 256
        '
        'TextBox15
        '
        Me.TextBox15.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox15.Location = New System.Drawing.Point(368, 53)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(117, 13)
        Me.TextBox15.TabIndex = 238
        Me.TextBox15.Text = "Process Launcher:"
        '
        'ProcessLauncher
        '
        Me.ProcessLauncher.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ProcessLauncher.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ProcessLauncher.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProcessLauncher.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ProcessLauncher.Location = New System.Drawing.Point(489, 53)
        Me.ProcessLauncher.Name = "ProcessLauncher"
        Me.ProcessLauncher.ReadOnly = True
        Me.ProcessLauncher.Size = New System.Drawing.Size(235, 13)
        Me.ProcessLauncher.TabIndex = 255
        '
        'TextBox14
        '
        Me.TextBox14.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox14.Location = New System.Drawing.Point(368, 69)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(103, 13)
        Me.TextBox14.TabIndex = 239
        Me.TextBox14.Text = "Video Recorder:"
        '
        'PlazmicText
        '
        Me.PlazmicText.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PlazmicText.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PlazmicText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PlazmicText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PlazmicText.Location = New System.Drawing.Point(489, 37)
        Me.PlazmicText.Name = "PlazmicText"
        Me.PlazmicText.ReadOnly = True
        Me.PlazmicText.Size = New System.Drawing.Size(235, 13)
        Me.PlazmicText.TabIndex = 253
        '
        'TextBox16
        '
        Me.TextBox16.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox16.Location = New System.Drawing.Point(368, 85)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(103, 13)
        Me.TextBox16.TabIndex = 240
        Me.TextBox16.Text = "Voice:"
        '
        'MediaTxt
        '
        Me.MediaTxt.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.MediaTxt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MediaTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MediaTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.MediaTxt.Location = New System.Drawing.Point(489, 21)
        Me.MediaTxt.Name = "MediaTxt"
        Me.MediaTxt.ReadOnly = True
        Me.MediaTxt.Size = New System.Drawing.Size(235, 13)
        Me.MediaTxt.TabIndex = 252
        '
        'TextBox18
        '
        Me.TextBox18.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox18.Location = New System.Drawing.Point(368, 21)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(95, 13)
        Me.TextBox18.TabIndex = 242
        Me.TextBox18.Text = "Media:"
        '
        'KeyboardText
        '
        Me.KeyboardText.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.KeyboardText.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.KeyboardText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KeyboardText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.KeyboardText.Location = New System.Drawing.Point(489, 101)
        Me.KeyboardText.Name = "KeyboardText"
        Me.KeyboardText.ReadOnly = True
        Me.KeyboardText.Size = New System.Drawing.Size(235, 13)
        Me.KeyboardText.TabIndex = 250
        '
        'Radio
        '
        Me.Radio.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Radio.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Radio.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Radio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
    End Sub
End Class
