Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Georgia
        '
        Me.ToolTip1.SetToolTip(Me.Georgia, "Georgia font")
        Me.Georgia.UseVisualStyleBackColor = True
        '
        'Tahoma
        '
        Me.Tahoma.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Tahoma.AutoSize = True
        Me.Tahoma.Checked = My.MySettings.Default.Tahoma
        Me.Tahoma.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Tahoma", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Tahoma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tahoma.Location = New System.Drawing.Point(160, 34)
        Me.Tahoma.Name = "Tahoma"
        Me.Tahoma.Size = New System.Drawing.Size(65, 17)
        Me.Tahoma.TabIndex = 17
        Me.Tahoma.Text = "Tahoma"
        Me.ToolTip1.SetToolTip(Me.Tahoma, "Tahoma font")
        Me.Tahoma.UseVisualStyleBackColor = True
        '
        'RemoveFonts
        '
        Me.RemoveFonts.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.RemoveFonts.AutoSize = True
        Me.RemoveFonts.Checked = My.MySettings.Default.RemoveFonts
        Me.RemoveFonts.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoveFonts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemoveFonts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveFonts.Location = New System.Drawing.Point(6, 18)
        Me.RemoveFonts.Name = "RemoveFonts"
        Me.RemoveFonts.Size = New System.Drawing.Size(79, 17)
        Me.RemoveFonts.TabIndex = 16
        Me.RemoveFonts.Text = "Shrink all"
        Me.ToolTip1.SetToolTip(Me.RemoveFonts, "Shrink all fonts")
        Me.RemoveFonts.UseVisualStyleBackColor = True
        '
        'Courier
        '
        Me.Courier.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Courier.AutoSize = True
        Me.Courier.Checked = My.MySettings.Default.Courier
        Me.Courier.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Courier", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Courier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Courier.Location = New System.Drawing.Point(6, 67)
        Me.Courier.Name = "Courier"
        Me.Courier.Size = New System.Drawing.Size(59, 17)
        Me.Courier.TabIndex = 15
        Me.Courier.Text = "Courier"
        Me.ToolTip1.SetToolTip(Me.Courier, "Courier font")
        Me.Courier.UseVisualStyleBackColor = True
        '
        'Misc
        '
        Me.Misc.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Misc.AutoSize = True
        Me.Misc.Checked = My.MySettings.Default.Misc
        Me.Misc.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Misc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Misc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Misc.Location = New System.Drawing.Point(85, 103)
        Me.Misc.Name = "Misc"
        Me.Misc.Size = New System.Drawing.Size(51, 17)
        Me.Misc.TabIndex = 14
        Me.Misc.Text = "Misc."
        Me.ToolTip1.SetToolTip(Me.Misc, "Miscellaneous fonts")
        Me.Misc.UseVisualStyleBackColor = True
        '
        'Times
        '
        Me.Times.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Times.AutoSize = True
        Me.Times.Checked = My.MySettings.Default.Times
        Me.Times.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Times", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Times.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Times.Location = New System.Drawing.Point(160, 68)
        Me.Times.Name = "Times"
        Me.Times.Size = New System.Drawing.Size(54, 17)
        Me.Times.TabIndex = 9
        Me.Times.Text = "Times"
        Me.ToolTip1.SetToolTip(Me.Times, "Times font")
        Me.Times.UseVisualStyleBackColor = True
        '
        'European
        '
        Me.European.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.European.AutoSize = True
        Me.European.Checked = My.MySettings.Default.European
        Me.European.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "European", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.European.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.European.Location = New System.Drawing.Point(6, 103)
        Me.European.Name = "European"
        Me.European.Size = New System.Drawing.Size(72, 17)
        Me.European.TabIndex = 13
        Me.European.Text = "European"
        Me.ToolTip1.SetToolTip(Me.European, "European fonts [Default on OS6]")
        Me.European.UseVisualStyleBackColor = True
        '
        'Verdana
        '
        Me.Verdana.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Verdana.AutoSize = True
        Me.Verdana.Checked = My.MySettings.Default.Verdana
        Me.Verdana.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Verdana", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Verdana.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Verdana.Location = New System.Drawing.Point(160, 103)
        Me.Verdana.Name = "Verdana"
        Me.Verdana.Size = New System.Drawing.Size(66, 17)
        Me.Verdana.TabIndex = 11
        Me.Verdana.Text = "Verdana"
        Me.ToolTip1.SetToolTip(Me.Verdana, "Verdana font")
        Me.Verdana.UseVisualStyleBackColor = True
        '
        'Trebuchet
        '
        Me.Trebuchet.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Trebuchet.AutoSize = True
        Me.Trebuchet.Checked = My.MySettings.Default.Trebuchet
        Me.Trebuchet.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Trebuchet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Trebuchet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trebuchet.Location = New System.Drawing.Point(160, 85)
        Me.Trebuchet.Name = "Trebuchet"
        Me.Trebuchet.Size = New System.Drawing.Size(75, 17)
        Me.Trebuchet.TabIndex = 10
        Me.Trebuchet.Text = "Trebuchet"
        Me.ToolTip1.SetToolTip(Me.Trebuchet, "Trebuchet font")
        Me.Trebuchet.UseVisualStyleBackColor = True
        '
        'LiveShrink
        '
        Me.LiveShrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.LiveShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LiveShrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!, System.Drawing.FontStyle.Bold)
        Me.LiveShrink.Location = New System.Drawing.Point(336, 505)
        Me.LiveShrink.Name = "LiveShrink"
        Me.LiveShrink.Size = New System.Drawing.Size(184, 27)
        Me.LiveShrink.TabIndex = 210
        Me.LiveShrink.Text = "Shrink My OS Live!"
        Me.ToolTip1.SetToolTip(Me.LiveShrink, "Shrink your OS live - plug in  your device and shrink!")
        Me.LiveShrink.UseVisualStyleBackColor = True
        '
        'Advanced
        '
        Me.Advanced.Controls.Add(Me.eScreen)
        Me.Advanced.Controls.Add(Me.DefaultDMTree)
        Me.Advanced.Controls.Add(Me.AccessOptions)
        Me.Advanced.Controls.Add(Me.OTTCamera)
        Me.Advanced.Controls.Add(Me.OTTVideoCamera)
        Me.Advanced.Controls.Add(Me.OTTBluetooth)
        Me.Advanced.Controls.Add(Me.OTAUpgrade)
        Me.Advanced.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.Advanced.Location = New System.Drawing.Point(674, 247)
        Me.Advanced.Name = "Advanced"
        Me.Advanced.Size = New System.Drawing.Size(136, 138)
        Me.Advanced.TabIndex = 197
        Me.Advanced.TabStop = False
        Me.Advanced.Text = "Advanced:"
        Me.Advanced.Visible = False
        '
        'eScreen
        '
        Me.eScreen.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.eScreen.AutoSize = True
        Me.eScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eScreen.Location = New System.Drawing.Point(8, 85)
        Me.eScreen.Name = "eScreen"
        Me.eScreen.Size = New System.Drawing.Size(119, 17)
        Me.eScreen.TabIndex = 28
        Me.eScreen.Text = "Engineering Screen"
        Me.ToolTip1.SetToolTip(Me.eScreen, "Engineering Screen")
        Me.eScreen.UseVisualStyleBackColor = True
        '
        'DefaultDMTree
        '
        Me.DefaultDMTree.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.DefaultDMTree.AutoSize = True
        Me.DefaultDMTree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultDMTree.Location = New System.Drawing.Point(8, 68)
        Me.DefaultDMTree.Name = "DefaultDMTree"
        Me.DefaultDMTree.Size = New System.Drawing.Size(123, 17)
        Me.DefaultDMTree.TabIndex = 22
        Me.DefaultDMTree.Text = "Default 102DM Tree"
        Me.ToolTip1.SetToolTip(Me.DefaultDMTree, "Default 102DM Tree")
        Me.DefaultDMTree.UseVisualStyleBackColor = True
        '
        'AccessOptions
        '
        Me.AccessOptions.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.AccessOptions.AutoSize = True
        Me.AccessOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessOptions.Location = New System.Drawing.Point(8, 17)
        Me.AccessOptions.Name = "AccessOptions"
        Me.AccessOptions.Size = New System.Drawing.Size(122, 17)
        Me.AccessOptions.TabIndex = 21
        Me.AccessOptions.Text = "Accessibility Options"
        Me.ToolTip1.SetToolTip(Me.AccessOptions, "Accessibility Options")
        Me.AccessOptions.UseVisualStyleBackColor = True
        '
        'OTTCamera
        '
        Me.OTTCamera.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.OTTCamera.AutoSize = True
        Me.OTTCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTTCamera.Location = New System.Drawing.Point(8, 51)
        Me.OTTCamera.Name = "OTTCamera"
        Me.OTTCamera.Size = New System.Drawing.Size(62, 17)
        Me.OTTCamera.TabIndex = 20
        Me.OTTCamera.Text = "Camera"
        Me.ToolTip1.SetToolTip(Me.OTTCamera, "Camera")
        Me.OTTCamera.UseVisualStyleBackColor = True
        '
        'OTTVideoCamera
        '
        Me.OTTVideoCamera.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.OTTVideoCamera.AutoSize = True
        Me.OTTVideoCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTTVideoCamera.Location = New System.Drawing.Point(8, 119)
        Me.OTTVideoCamera.Name = "OTTVideoCamera"
        Me.OTTVideoCamera.Size = New System.Drawing.Size(92, 17)
        Me.OTTVideoCamera.TabIndex = 13
        Me.OTTVideoCamera.Text = "Video Camera"
        Me.ToolTip1.SetToolTip(Me.OTTVideoCamera, "Video Camera")
        Me.OTTVideoCamera.UseVisualStyleBackColor = True
        '
        'OTTBluetooth
        '
        Me.OTTBluetooth.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.OTTBluetooth.AutoSize = True
        Me.OTTBluetooth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTTBluetooth.Location = New System.Drawing.Point(8, 34)
        Me.OTTBluetooth.Name = "OTTBluetooth"
        Me.OTTBluetooth.Size = New System.Drawing.Size(71, 17)
        Me.OTTBluetooth.TabIndex = 8
        Me.OTTBluetooth.Text = "Bluetooth"
        Me.ToolTip1.SetToolTip(Me.OTTBluetooth, "Bluetooth functionality")
        Me.OTTBluetooth.UseVisualStyleBackColor = True
        '
        'OTAUpgrade
        '
        Me.OTAUpgrade.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.OTAUpgrade.AutoSize = True
        Me.OTAUpgrade.Checked = My.MySettings.Default.OTAUG
        Me.OTAUpgrade.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OTAUG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OTAUpgrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OTAUpgrade.Location = New System.Drawing.Point(8, 102)
        Me.OTAUpgrade.Name = "OTAUpgrade"
        Me.OTAUpgrade.Size = New System.Drawing.Size(92, 17)
        Me.OTAUpgrade.TabIndex = 27
        Me.OTAUpgrade.Text = "OTA Upgrade"
        Me.ToolTip1.SetToolTip(Me.OTAUpgrade, "OTA Upgrade")
        Me.OTAUpgrade.UseVisualStyleBackColor = True
        '
        'TweetShrink
        '
        Me.TweetShrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TweetShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TweetShrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TweetShrink.Location = New System.Drawing.Point(134, 505)
        Me.TweetShrink.Name = "TweetShrink"
        Me.TweetShrink.Size = New System.Drawing.Size(201, 27)
        Me.TweetShrink.TabIndex = 209
        Me.TweetShrink.Text = "Tweet Shrink Results"
        Me.ToolTip1.SetToolTip(Me.TweetShrink, "Tweet Shrink Results")
        Me.TweetShrink.UseVisualStyleBackColor = True
        '
        'EngGroupBox
        '
        Me.EngGroupBox.Controls.Add(Me.Medical)
        Me.EngGroupBox.Controls.Add(Me.Financial)
        Me.EngGroupBox.Controls.Add(Me.CheckBox5)
        Me.EngGroupBox.Controls.Add(Me.CheckBox9)
        Me.EngGroupBox.Controls.Add(Me.Legal)
        Me.EngGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.EngGroupBox.Location = New System.Drawing.Point(570, 210)
        Me.EngGroupBox.Name = "EngGroupBox"
        Me.EngGroupBox.Size = New System.Drawing.Size(248, 37)
        Me.EngGroupBox.TabIndex = 208
        Me.EngGroupBox.TabStop = False
        Me.EngGroupBox.Text = "Additional Language Terms:"
        '
        'Medical
        '
        Me.Medical.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Medical.AutoSize = True
        Me.Medical.Checked = My.MySettings.Default.Medical
        Me.Medical.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Medical", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Medical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Medical.Location = New System.Drawing.Point(160, 16)
        Me.Medical.Name = "Medical"
        Me.Medical.Size = New System.Drawing.Size(63, 17)
        Me.Medical.TabIndex = 18
        Me.Medical.Text = "Medical"
        Me.ToolTip1.SetToolTip(Me.Medical, "English Medical Terms")
        Me.Medical.UseVisualStyleBackColor = True
        '
        'Financial
        '
        Me.Financial.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Financial.AutoSize = True
        Me.Financial.Checked = My.MySettings.Default.Financial
        Me.Financial.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Financial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Financial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Financial.Location = New System.Drawing.Point(6, 16)
        Me.Financial.Name = "Financial"
        Me.Financial.Size = New System.Drawing.Size(68, 17)
        Me.Financial.TabIndex = 17
        Me.Financial.Text = "Financial"
        Me.ToolTip1.SetToolTip(Me.Financial, "English Financial Terms")
        Me.Financial.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = My.MySettings.Default.BBM
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BBM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(6, 56)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox5.TabIndex = 15
        Me.CheckBox5.Text = "BB Messenger"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = My.MySettings.Default.Facebook
        Me.CheckBox9.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Facebook", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(6, 75)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox9.TabIndex = 13
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Legal
        '
        Me.Legal.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Legal.AutoSize = True
        Me.Legal.Checked = My.MySettings.Default.Legal
        Me.Legal.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Legal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Legal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Legal.Location = New System.Drawing.Point(82, 16)
        Me.Legal.Name = "Legal"
        Me.Legal.Size = New System.Drawing.Size(52, 17)
        Me.Legal.TabIndex = 8
        Me.Legal.Text = "Legal"
        Me.ToolTip1.SetToolTip(Me.Legal, "English Legal Terms")
        Me.Legal.UseVisualStyleBackColor = True
        '
        'Loader1
        '
        Me.Loader1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Loader1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Loader1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loader1.Location = New System.Drawing.Point(136, 444)
        Me.Loader1.Name = "Loader1"
        Me.Loader1.Size = New System.Drawing.Size(199, 34)
        Me.Loader1.TabIndex = 205
        Me.Loader1.Text = "Launch Loader"
        Me.ToolTip1.SetToolTip(Me.Loader1, "Launch Loader")
        Me.Loader1.UseVisualStyleBackColor = True
        '
        'AppGroupBox
        '
        Me.AppGroupBox.Controls.Add(Me.VZWNameID)
        Me.AppGroupBox.Controls.Add(Me.TMONameID)
        Me.AppGroupBox.Controls.Add(Me.Wikitude)
        Me.AppGroupBox.Controls.Add(Me.BBMMusic)
        Me.AppGroupBox.Controls.Add(Me.PDFToGo)
        Me.AppGroupBox.Controls.Add(Me.G3eWalk)
        Me.AppGroupBox.Controls.Add(Me.PIMClient)
        Me.AppGroupBox.Controls.Add(Me.Amazon)
        Me.AppGroupBox.Controls.Add(Me.MobileMarket)
        Me.AppGroupBox.Controls.Add(Me.MobileReader)
        Me.AppGroupBox.Controls.Add(Me.ChineseDictionary)
        Me.AppGroupBox.Controls.Add(Me.RemoveAllApps)
        Me.AppGroupBox.Controls.Add(Me.SuretypeT12)
        Me.AppGroupBox.Controls.Add(Me.ATTHotSpot)
        Me.AppGroupBox.Controls.Add(Me.DoDCerts)
        Me.AppGroupBox.Controls.Add(Me.ITPolicyViewer)
        Me.AppGroupBox.Controls.Add(Me.Tasks)
        Me.AppGroupBox.Controls.Add(Me.MemoPad)
        Me.AppGroupBox.Controls.Add(Me.Slacker)
        Me.AppGroupBox.Controls.Add(Me.Movitalk)
        Me.AppGroupBox.Controls.Add(Me.Backup)
        Me.AppGroupBox.Controls.Add(Me.YouTube)
        Me.AppGroupBox.Controls.Add(Me.MobileBackup)
        Me.AppGroupBox.Controls.Add(Me.MyFaves)
        Me.AppGroupBox.Controls.Add(Me.LunarCalendar)
        Me.AppGroupBox.Controls.Add(Me.VZWPTT)
        Me.AppGroupBox.Controls.Add(Me.TeleNav)
        Me.AppGroupBox.Controls.Add(Me.MusicCN)
        Me.AppGroupBox.Controls.Add(Me.Stock)
        Me.AppGroupBox.Controls.Add(Me.VcastMusic)
        Me.AppGroupBox.Controls.Add(Me.CityID)
        Me.AppGroupBox.Controls.Add(Me.VVM)
        Me.AppGroupBox.Controls.Add(Me.SMime)
        Me.AppGroupBox.Controls.Add(Me.Vcast)
        Me.AppGroupBox.Controls.Add(Me.ShrinkEventLog)
        Me.AppGroupBox.Controls.Add(Me.VZNav)
        Me.AppGroupBox.Controls.Add(Me.VNR)
        Me.AppGroupBox.Controls.Add(Me.VAD)
        Me.AppGroupBox.Controls.Add(Me.Vodafone)
        Me.AppGroupBox.Controls.Add(Me.TTY)
        Me.AppGroupBox.Controls.Add(Me.SetupWiz)
        Me.AppGroupBox.Controls.Add(Me.HelpFiles)
        Me.AppGroupBox.Controls.Add(Me.AppCenter)
        Me.AppGroupBox.Controls.Add(Me.PassApps)
        Me.AppGroupBox.Controls.Add(Me.WordToGo)
        Me.AppGroupBox.Controls.Add(Me.RemoveDocsToGo)
        Me.AppGroupBox.Controls.Add(Me.SheetToGo)
        Me.AppGroupBox.Controls.Add(Me.SlideshowsToGo)
        Me.AppGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AppGroupBox.Location = New System.Drawing.Point(33, 1)
        Me.AppGroupBox.Name = "AppGroupBox"
        Me.AppGroupBox.Size = New System.Drawing.Size(276, 427)
        Me.AppGroupBox.TabIndex = 197
        Me.AppGroupBox.TabStop = False
        Me.AppGroupBox.Text = "Applications:"
        '
        'VZWNameID
        '
        Me.VZWNameID.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.VZWNameID.AutoSize = True
        Me.VZWNameID.Checked = My.MySettings.Default.VZWNameID
        Me.VZWNameID.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VZWNameID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VZWNameID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZWNameID.Location = New System.Drawing.Point(124, 272)
        Me.VZWNameID.Name = "VZWNameID"
        Me.VZWNameID.Size = New System.Drawing.Size(106, 17)
        Me.VZWNameID.TabIndex = 231
        Me.VZWNameID.Text = "Verizon Name ID"
        Me.ToolTip1.SetToolTip(Me.VZWNameID, "Verizon Name ID")
        Me.VZWNameID.UseVisualStyleBackColor = True
        '
        'TMONameID
        '
        Me.TMONameID.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.TMONameID.AutoSize = True
        Me.TMONameID.Checked = My.MySettings.Default.TMONameID
        Me.TMONameID.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TMONameID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TMONameID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMONameID.Location = New System.Drawing.Point(124, 170)
        Me.TMONameID.Name = "TMONameID"
        Me.TMONameID.Size = New System.Drawing.Size(112, 17)
        Me.TMONameID.TabIndex = 230
        Me.TMONameID.Text = "T-Mobile Name ID"
        Me.ToolTip1.SetToolTip(Me.TMONameID, "T-Mobile Name ID")
        Me.TMONameID.UseVisualStyleBackColor = True
        '
        'Wikitude
        '
        Me.Wikitude.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Wikitude.AutoSize = True
        Me.Wikitude.Checked = My.MySettings.Default.Wikitude
        Me.Wikitude.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Wikitude", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Wikitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wikitude.Location = New System.Drawing.Point(124, 391)
        Me.Wikitude.Name = "Wikitude"
        Me.Wikitude.Size = New System.Drawing.Size(68, 17)
        Me.Wikitude.TabIndex = 229
        Me.Wikitude.Text = "Wikitude"
        Me.ToolTip1.SetToolTip(Me.Wikitude, "Wikitude")
        Me.Wikitude.UseVisualStyleBackColor = True
        '
        'BBMMusic
        '
        Me.BBMMusic.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.BBMMusic.AutoSize = True
        Me.BBMMusic.Checked = My.MySettings.Default.BBMMusic
        Me.BBMMusic.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BBMMusic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BBMMusic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBMMusic.Location = New System.Drawing.Point(6, 102)
        Me.BBMMusic.Name = "BBMMusic"
        Me.BBMMusic.Size = New System.Drawing.Size(80, 17)
        Me.BBMMusic.TabIndex = 228
        Me.BBMMusic.Text = "BBM Music"
        Me.ToolTip1.SetToolTip(Me.BBMMusic, resources.GetString("BBMMusic.ToolTip"))
        Me.BBMMusic.UseVisualStyleBackColor = True
        '
        'PDFToGo
        '
        Me.PDFToGo.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.PDFToGo.AutoSize = True
        Me.PDFToGo.Checked = My.MySettings.Default.PDFToGo
        Me.PDFToGo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PDFToGo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PDFToGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDFToGo.Location = New System.Drawing.Point(27, 170)
        Me.PDFToGo.Name = "PDFToGo"
        Me.PDFToGo.Size = New System.Drawing.Size(74, 17)
        Me.PDFToGo.TabIndex = 227
        Me.PDFToGo.Text = "PDFToGo"
        Me.ToolTip1.SetToolTip(Me.PDFToGo, "PDFToGo")
        Me.PDFToGo.UseVisualStyleBackColor = True
        '
        'G3eWalk
        '
        Me.G3eWalk.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.G3eWalk.AutoSize = True
        Me.G3eWalk.Checked = My.MySettings.Default.G3eWalk
        Me.G3eWalk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "G3eWalk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.G3eWalk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G3eWalk.Location = New System.Drawing.Point(6, 272)
        Me.G3eWalk.Name = "G3eWalk"
        Me.G3eWalk.Size = New System.Drawing.Size(71, 17)
        Me.G3eWalk.TabIndex = 226
        Me.G3eWalk.Text = "G3eWalk"
        Me.ToolTip1.SetToolTip(Me.G3eWalk, "G3eWalk by aspire-tech")
        Me.G3eWalk.UseVisualStyleBackColor = True
        '
        'PIMClient
        '
        Me.PIMClient.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.PIMClient.AutoSize = True
        Me.PIMClient.Checked = My.MySettings.Default.PIMClient
        Me.PIMClient.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PIMClient", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PIMClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIMClient.Location = New System.Drawing.Point(124, 68)
        Me.PIMClient.Name = "PIMClient"
        Me.PIMClient.Size = New System.Drawing.Size(71, 17)
        Me.PIMClient.TabIndex = 225
        Me.PIMClient.Text = "PIMClient"
        Me.ToolTip1.SetToolTip(Me.PIMClient, "PIMClient by China Mobile")
        Me.PIMClient.UseVisualStyleBackColor = True
        '
        'Amazon
        '
        Me.Amazon.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Amazon.AutoSize = True
        Me.Amazon.Checked = My.MySettings.Default.Amazon
        Me.Amazon.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Amazon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Amazon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amazon.Location = New System.Drawing.Point(6, 34)
        Me.Amazon.Name = "Amazon"
        Me.Amazon.Size = New System.Drawing.Size(117, 17)
        Me.Amazon.TabIndex = 224
        Me.Amazon.Text = "Amazon MP3 Store"
        Me.ToolTip1.SetToolTip(Me.Amazon, "Music Store Application")
        Me.Amazon.UseVisualStyleBackColor = True
        '
        'MobileMarket
        '
        Me.MobileMarket.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MobileMarket.AutoSize = True
        Me.MobileMarket.Checked = My.MySettings.Default.MobileMarket
        Me.MobileMarket.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MobileMarket", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MobileMarket.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobileMarket.Location = New System.Drawing.Point(6, 391)
        Me.MobileMarket.Name = "MobileMarket"
        Me.MobileMarket.Size = New System.Drawing.Size(93, 17)
        Me.MobileMarket.TabIndex = 223
        Me.MobileMarket.Text = "Mobile Market"
        Me.ToolTip1.SetToolTip(Me.MobileMarket, "Mobile Market by China Mobile")
        Me.MobileMarket.UseVisualStyleBackColor = True
        '
        'MobileReader
        '
        Me.MobileReader.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MobileReader.AutoSize = True
        Me.MobileReader.Checked = My.MySettings.Default.MobileReader
        Me.MobileReader.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MobileReader", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MobileReader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobileReader.Location = New System.Drawing.Point(6, 408)
        Me.MobileReader.Name = "MobileReader"
        Me.MobileReader.Size = New System.Drawing.Size(95, 17)
        Me.MobileReader.TabIndex = 222
        Me.MobileReader.Text = "Mobile Reader"
        Me.ToolTip1.SetToolTip(Me.MobileReader, "Mobile Reader by China Mobile")
        Me.MobileReader.UseVisualStyleBackColor = True
        '
        'ChineseDictionary
        '
        Me.ChineseDictionary.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.ChineseDictionary.AutoSize = True
        Me.ChineseDictionary.Checked = My.MySettings.Default.ChineseDictionary
        Me.ChineseDictionary.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ChineseDictionary", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChineseDictionary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChineseDictionary.Location = New System.Drawing.Point(6, 119)
        Me.ChineseDictionary.Name = "ChineseDictionary"
        Me.ChineseDictionary.Size = New System.Drawing.Size(114, 17)
        Me.ChineseDictionary.TabIndex = 221
        Me.ChineseDictionary.Text = "Chinese Dictionary"
        Me.ToolTip1.SetToolTip(Me.ChineseDictionary, "Chinese Dictionary")
        Me.ChineseDictionary.UseVisualStyleBackColor = True
        '
        'RemoveAllApps
        '
        Me.RemoveAllApps.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.RemoveAllApps.AutoSize = True
        Me.RemoveAllApps.Checked = My.MySettings.Default.RemoveApps
        Me.RemoveAllApps.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoveApps", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemoveAllApps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveAllApps.Location = New System.Drawing.Point(6, 17)
        Me.RemoveAllApps.Name = "RemoveAllApps"
        Me.RemoveAllApps.Size = New System.Drawing.Size(79, 17)
        Me.RemoveAllApps.TabIndex = 216
        Me.RemoveAllApps.Text = "Shrink all"
        Me.ToolTip1.SetToolTip(Me.RemoveAllApps, "Shrink all applications")
        Me.RemoveAllApps.UseVisualStyleBackColor = True
        '
        'SuretypeT12
        '
        Me.SuretypeT12.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.SuretypeT12.AutoSize = True
        Me.SuretypeT12.Checked = My.MySettings.Default.SuretypeT12
        Me.SuretypeT12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SuretypeT12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SuretypeT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuretypeT12.Location = New System.Drawing.Point(124, 102)
        Me.SuretypeT12.Name = "SuretypeT12"
        Me.SuretypeT12.Size = New System.Drawing.Size(94, 17)
        Me.SuretypeT12.TabIndex = 203
        Me.SuretypeT12.Text = "SureType T12"
        Me.ToolTip1.SetToolTip(Me.SuretypeT12, "SureType T12")
        Me.SuretypeT12.UseVisualStyleBackColor = True
        '
        'ATTHotSpot
        '
        Me.ATTHotSpot.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.ATTHotSpot.AutoSize = True
        Me.ATTHotSpot.Checked = My.MySettings.Default.ATTHotspot
        Me.ATTHotSpot.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ATTHotspot", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ATTHotSpot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATTHotSpot.Location = New System.Drawing.Point(6, 68)
        Me.ATTHotSpot.Name = "ATTHotSpot"
        Me.ATTHotSpot.Size = New System.Drawing.Size(95, 17)
        Me.ATTHotSpot.TabIndex = 202
        Me.ATTHotSpot.Text = "AT&T HotSpot"
        Me.ToolTip1.SetToolTip(Me.ATTHotSpot, "AT&T HotSpot")
        Me.ATTHotSpot.UseMnemonic = False
        Me.ATTHotSpot.UseVisualStyleBackColor = True
        '
        'DoDCerts
        '
        Me.DoDCerts.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.DoDCerts.AutoSize = True
        Me.DoDCerts.Checked = My.MySettings.Default.DoDCerts
        Me.DoDCerts.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DoDCerts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DoDCerts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoDCerts.Location = New System.Drawing.Point(6, 238)
        Me.DoDCerts.Name = "DoDCerts"
        Me.DoDCerts.Size = New System.Drawing.Size(78, 17)
        Me.DoDCerts.TabIndex = 201
        Me.DoDCerts.Text = "DoD Certs."
        Me.ToolTip1.SetToolTip(Me.DoDCerts, "Department of Defense Certificates")
        Me.DoDCerts.UseVisualStyleBackColor = True
        '
        'ITPolicyViewer
        '
        Me.ITPolicyViewer.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.ITPolicyViewer.AutoSize = True
        Me.ITPolicyViewer.Checked = My.MySettings.Default.ITPolicyViewer
        Me.ITPolicyViewer.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ITPolicyViewer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ITPolicyViewer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ITPolicyViewer.Location = New System.Drawing.Point(6, 306)
        Me.ITPolicyViewer.Name = "ITPolicyViewer"
        Me.ITPolicyViewer.Size = New System.Drawing.Size(102, 17)
        Me.ITPolicyViewer.TabIndex = 200
        Me.ITPolicyViewer.Text = "IT Policy Viewer"
        Me.ToolTip1.SetToolTip(Me.ITPolicyViewer, "IT Policy Viewer")
        Me.ITPolicyViewer.UseVisualStyleBackColor = True
        '
        'Tasks
        '
        Me.Tasks.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Tasks.AutoSize = True
        Me.Tasks.Checked = My.MySettings.Default.Tasks
        Me.Tasks.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Tasks", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Tasks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tasks.Location = New System.Drawing.Point(124, 187)
        Me.Tasks.Name = "Tasks"
        Me.Tasks.Size = New System.Drawing.Size(55, 17)
        Me.Tasks.TabIndex = 199
        Me.Tasks.Text = "Tasks"
        Me.ToolTip1.SetToolTip(Me.Tasks, "Tasks - A To-Do list application")
        Me.Tasks.UseVisualStyleBackColor = True
        '
        'MemoPad
        '
        Me.MemoPad.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MemoPad.AutoSize = True
        Me.MemoPad.Checked = My.MySettings.Default.MemoPad
        Me.MemoPad.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MemoPad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MemoPad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemoPad.Location = New System.Drawing.Point(6, 340)
        Me.MemoPad.Name = "MemoPad"
        Me.MemoPad.Size = New System.Drawing.Size(74, 17)
        Me.MemoPad.TabIndex = 198
        Me.MemoPad.Text = "MemoPad"
        Me.ToolTip1.SetToolTip(Me.MemoPad, "MemoPad - A note-taking application")
        Me.MemoPad.UseVisualStyleBackColor = True
        '
        'Slacker
        '
        Me.Slacker.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Slacker.AutoSize = True
        Me.Slacker.Checked = My.MySettings.Default.Slacker
        Me.Slacker.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Slacker", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Slacker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slacker.Location = New System.Drawing.Point(124, 119)
        Me.Slacker.Name = "Slacker"
        Me.Slacker.Size = New System.Drawing.Size(62, 17)
        Me.Slacker.TabIndex = 197
        Me.Slacker.Text = "Slacker"
        Me.ToolTip1.SetToolTip(Me.Slacker, "Slacker")
        Me.Slacker.UseVisualStyleBackColor = True
        '
        'Movitalk
        '
        Me.Movitalk.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Movitalk.AutoSize = True
        Me.Movitalk.Checked = My.MySettings.Default.Movitalk
        Me.Movitalk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Movitalk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Movitalk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Movitalk.Location = New System.Drawing.Point(124, 17)
        Me.Movitalk.Name = "Movitalk"
        Me.Movitalk.Size = New System.Drawing.Size(66, 17)
        Me.Movitalk.TabIndex = 195
        Me.Movitalk.Text = "Movitalk"
        Me.ToolTip1.SetToolTip(Me.Movitalk, "Movitalk")
        Me.Movitalk.UseVisualStyleBackColor = True
        '
        'Backup
        '
        Me.Backup.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Backup.AutoSize = True
        Me.Backup.Checked = My.MySettings.Default.Backup
        Me.Backup.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Backup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Backup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Backup.Location = New System.Drawing.Point(6, 85)
        Me.Backup.Name = "Backup"
        Me.Backup.Size = New System.Drawing.Size(108, 17)
        Me.Backup.TabIndex = 194
        Me.Backup.Text = "Backup Assistant"
        Me.ToolTip1.SetToolTip(Me.Backup, "Backup Assistant")
        Me.Backup.UseVisualStyleBackColor = True
        '
        'YouTube
        '
        Me.YouTube.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.YouTube.AutoSize = True
        Me.YouTube.Checked = My.MySettings.Default.YouTube
        Me.YouTube.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "YouTube", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.YouTube.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YouTube.Location = New System.Drawing.Point(124, 408)
        Me.YouTube.Name = "YouTube"
        Me.YouTube.Size = New System.Drawing.Size(70, 17)
        Me.YouTube.TabIndex = 193
        Me.YouTube.Text = "YouTube"
        Me.ToolTip1.SetToolTip(Me.YouTube, "YouTube for BlackBerry smartphones allows you to discover, watch and share origin" & _
                "ally-created videos on the go.")
        Me.YouTube.UseVisualStyleBackColor = True
        '
        'MobileBackup
        '
        Me.MobileBackup.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MobileBackup.AutoSize = True
        Me.MobileBackup.Checked = My.MySettings.Default.MobileBackup
        Me.MobileBackup.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MobileBackup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MobileBackup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobileBackup.Location = New System.Drawing.Point(124, 153)
        Me.MobileBackup.Name = "MobileBackup"
        Me.MobileBackup.Size = New System.Drawing.Size(141, 17)
        Me.MobileBackup.TabIndex = 192
        Me.MobileBackup.Text = "T-Mobile Mobile Backup"
        Me.ToolTip1.SetToolTip(Me.MobileBackup, "T-Mobile Mobile Backup")
        Me.MobileBackup.UseVisualStyleBackColor = True
        '
        'MyFaves
        '
        Me.MyFaves.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MyFaves.AutoSize = True
        Me.MyFaves.Checked = My.MySettings.Default.MyFaves
        Me.MyFaves.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MyFaves", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MyFaves.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyFaves.Location = New System.Drawing.Point(124, 34)
        Me.MyFaves.Name = "MyFaves"
        Me.MyFaves.Size = New System.Drawing.Size(69, 17)
        Me.MyFaves.TabIndex = 191
        Me.MyFaves.Text = "MyFaves"
        Me.ToolTip1.SetToolTip(Me.MyFaves, "MyFaves")
        Me.MyFaves.UseVisualStyleBackColor = True
        '
        'LunarCalendar
        '
        Me.LunarCalendar.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.LunarCalendar.AutoSize = True
        Me.LunarCalendar.Checked = My.MySettings.Default.LunarCalendar
        Me.LunarCalendar.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LunarCalendar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LunarCalendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LunarCalendar.Location = New System.Drawing.Point(6, 323)
        Me.LunarCalendar.Name = "LunarCalendar"
        Me.LunarCalendar.Size = New System.Drawing.Size(98, 17)
        Me.LunarCalendar.TabIndex = 190
        Me.LunarCalendar.Text = "Lunar Calendar"
        Me.ToolTip1.SetToolTip(Me.LunarCalendar, "Lunar Calendar")
        Me.LunarCalendar.UseVisualStyleBackColor = True
        '
        'VZWPTT
        '
        Me.VZWPTT.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.VZWPTT.AutoSize = True
        Me.VZWPTT.Checked = My.MySettings.Default.VZWPTT
        Me.VZWPTT.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VZWPTT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VZWPTT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZWPTT.Location = New System.Drawing.Point(124, 289)
        Me.VZWPTT.Name = "VZWPTT"
        Me.VZWPTT.Size = New System.Drawing.Size(128, 17)
        Me.VZWPTT.TabIndex = 188
        Me.VZWPTT.Text = "Verizon Push-To-Talk"
        Me.ToolTip1.SetToolTip(Me.VZWPTT, "Verizon Push-To-Talk - Only on 96x0 Officials from Verizon")
        Me.VZWPTT.UseVisualStyleBackColor = True
        '
        'TeleNav
        '
        Me.TeleNav.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.TeleNav.AutoSize = True
        Me.TeleNav.Checked = My.MySettings.Default.TeleNav
        Me.TeleNav.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TeleNav", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TeleNav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeleNav.Location = New System.Drawing.Point(124, 204)
        Me.TeleNav.Name = "TeleNav"
        Me.TeleNav.Size = New System.Drawing.Size(67, 17)
        Me.TeleNav.TabIndex = 187
        Me.TeleNav.Text = "TeleNav"
        Me.ToolTip1.SetToolTip(Me.TeleNav, "TeleNav Navigator for BlackBerry")
        Me.TeleNav.UseVisualStyleBackColor = True
        '
        'MusicCN
        '
        Me.MusicCN.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MusicCN.AutoSize = True
        Me.MusicCN.Checked = My.MySettings.Default.MusicCN
        Me.MusicCN.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MusicCN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MusicCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MusicCN.Location = New System.Drawing.Point(6, 374)
        Me.MusicCN.Name = "MusicCN"
        Me.MusicCN.Size = New System.Drawing.Size(69, 17)
        Me.MusicCN.TabIndex = 186
        Me.MusicCN.Text = "Music.cn"
        Me.ToolTip1.SetToolTip(Me.MusicCN, "Music.cn by China Mobile")
        Me.MusicCN.UseVisualStyleBackColor = True
        '
        'Stock
        '
        Me.Stock.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Stock.AutoSize = True
        Me.Stock.Checked = My.MySettings.Default.Stock
        Me.Stock.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Stock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Stock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock.Location = New System.Drawing.Point(6, 357)
        Me.Stock.Name = "Stock"
        Me.Stock.Size = New System.Drawing.Size(88, 17)
        Me.Stock.TabIndex = 185
        Me.Stock.Text = "Mobile Stock"
        Me.ToolTip1.SetToolTip(Me.Stock, "MobileStock converted by sample-porter.example")
        Me.Stock.UseVisualStyleBackColor = True
        '
        'VcastMusic
        '
        Me.VcastMusic.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.VcastMusic.AutoSize = True
        Me.VcastMusic.Checked = My.MySettings.Default.VCMusic
        Me.VcastMusic.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VCMusic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VcastMusic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VcastMusic.Location = New System.Drawing.Point(124, 238)
        Me.VcastMusic.Name = "VcastMusic"
        Me.VcastMusic.Size = New System.Drawing.Size(92, 17)
    End Sub

End Class
