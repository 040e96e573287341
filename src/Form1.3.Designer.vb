Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Radio
        '
        Me.Radio.Location = New System.Drawing.Point(107, 21)
        Me.Radio.Name = "Radio"
        Me.Radio.ReadOnly = True
        Me.Radio.Size = New System.Drawing.Size(253, 13)
        Me.Radio.TabIndex = 243
        '
        'GPSText
        '
        Me.GPSText.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.GPSText.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GPSText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GPSText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GPSText.Location = New System.Drawing.Point(106, 119)
        Me.GPSText.Name = "GPSText"
        Me.GPSText.ReadOnly = True
        Me.GPSText.Size = New System.Drawing.Size(253, 13)
        Me.GPSText.TabIndex = 249
        '
        'BluetoothText
        '
        Me.BluetoothText.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BluetoothText.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BluetoothText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BluetoothText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BluetoothText.Location = New System.Drawing.Point(107, 53)
        Me.BluetoothText.Name = "BluetoothText"
        Me.BluetoothText.ReadOnly = True
        Me.BluetoothText.Size = New System.Drawing.Size(253, 13)
        Me.BluetoothText.TabIndex = 244
        '
        'CameraText
        '
        Me.CameraText.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CameraText.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CameraText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CameraText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CameraText.Location = New System.Drawing.Point(106, 85)
        Me.CameraText.Name = "CameraText"
        Me.CameraText.ReadOnly = True
        Me.CameraText.Size = New System.Drawing.Size(253, 13)
        Me.CameraText.TabIndex = 247
        '
        'BrowserTxt
        '
        Me.BrowserTxt.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BrowserTxt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BrowserTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrowserTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BrowserTxt.Location = New System.Drawing.Point(106, 69)
        Me.BrowserTxt.Name = "BrowserTxt"
        Me.BrowserTxt.ReadOnly = True
        Me.BrowserTxt.Size = New System.Drawing.Size(253, 13)
        Me.BrowserTxt.TabIndex = 246
        '
        'MediaBox
        '
        Me.MediaBox.Controls.Add(Me.Media)
        Me.MediaBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MediaBox.Location = New System.Drawing.Point(421, 76)
        Me.MediaBox.Name = "MediaBox"
        Me.MediaBox.Size = New System.Drawing.Size(203, 53)
        Me.MediaBox.TabIndex = 264
        Me.MediaBox.TabStop = False
        Me.MediaBox.Text = "Media"
        '
        'Media
        '
        Me.Media.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.Media.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Media.DropDownWidth = 225
        Me.Media.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Media.FormattingEnabled = True
        Me.Media.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.321", "5.0.0.323", "5.0.0.328", "5.0.0.341", "5.0.0.344", "5.0.0.348", "5.0.0.351", "5.0.0.371", "5.0.0.402", "5.0.0.405", "5.0.0.411", "5.0.0.415", "5.0.0.421", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.442", "5.0.0.451", "5.0.0.459", "5.0.0.463", "5.0.0.464", "5.0.0.484"})
        Me.Media.Location = New System.Drawing.Point(6, 22)
        Me.Media.Name = "Media"
        Me.Media.Size = New System.Drawing.Size(189, 21)
        Me.Media.TabIndex = 198
        '
        'BrowserBox
        '
        Me.BrowserBox.Controls.Add(Me.Browser)
        Me.BrowserBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BrowserBox.Location = New System.Drawing.Point(421, 17)
        Me.BrowserBox.Name = "BrowserBox"
        Me.BrowserBox.Size = New System.Drawing.Size(203, 53)
        Me.BrowserBox.TabIndex = 263
        Me.BrowserBox.TabStop = False
        Me.BrowserBox.Text = "Browser"
        '
        'Browser
        '
        Me.Browser.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.Browser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Browser.DropDownWidth = 225
        Me.Browser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser.FormattingEnabled = True
        Me.Browser.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.321", "5.0.0.323", "5.0.0.328", "5.0.0.341", "5.0.0.344", "5.0.0.348", "5.0.0.351", "5.0.0.371", "5.0.0.402", "5.0.0.405", "5.0.0.411", "5.0.0.415", "5.0.0.421", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.442", "5.0.0.451", "5.0.0.459", "5.0.0.463", "5.0.0.464", "5.0.0.484"})
        Me.Browser.Location = New System.Drawing.Point(6, 22)
        Me.Browser.Name = "Browser"
        Me.Browser.Size = New System.Drawing.Size(189, 21)
        Me.Browser.TabIndex = 198
        '
        'BaHProgressBar
        '
        Me.BaHProgressBar.Location = New System.Drawing.Point(89, 497)
        Me.BaHProgressBar.MarqueeAnimationSpeed = 75
        Me.BaHProgressBar.Name = "BaHProgressBar"
        Me.BaHProgressBar.Size = New System.Drawing.Size(658, 18)
        Me.BaHProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.BaHProgressBar.TabIndex = 262
        '
        'PlazmicBox
        '
        Me.PlazmicBox.Controls.Add(Me.Plazmic)
        Me.PlazmicBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PlazmicBox.Location = New System.Drawing.Point(630, 76)
        Me.PlazmicBox.Name = "PlazmicBox"
        Me.PlazmicBox.Size = New System.Drawing.Size(203, 53)
        Me.PlazmicBox.TabIndex = 261
        Me.PlazmicBox.TabStop = False
        Me.PlazmicBox.Text = "Plazmic"
        '
        'Plazmic
        '
        Me.Plazmic.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.Plazmic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Plazmic.DropDownWidth = 225
        Me.Plazmic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plazmic.FormattingEnabled = True
        Me.Plazmic.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.321", "5.0.0.323", "5.0.0.328", "5.0.0.341", "5.0.0.344", "5.0.0.348", "5.0.0.351", "5.0.0.371", "5.0.0.402", "5.0.0.405", "5.0.0.411", "5.0.0.415", "5.0.0.421", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.442", "5.0.0.451", "5.0.0.459", "5.0.0.463", "5.0.0.464", "5.0.0.484"})
        Me.Plazmic.Location = New System.Drawing.Point(6, 22)
        Me.Plazmic.Name = "Plazmic"
        Me.Plazmic.Size = New System.Drawing.Size(188, 21)
        Me.Plazmic.TabIndex = 208
        '
        'PLBox
        '
        Me.PLBox.Controls.Add(Me.PLauncher)
        Me.PLBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.PLBox.Location = New System.Drawing.Point(3, 144)
        Me.PLBox.Name = "PLBox"
        Me.PLBox.Size = New System.Drawing.Size(203, 53)
        Me.PLBox.TabIndex = 260
        Me.PLBox.TabStop = False
        Me.PLBox.Text = "Process Launcher"
        '
        'PLauncher
        '
        Me.PLauncher.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.PLauncher.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PLauncher.DropDownWidth = 225
        Me.PLauncher.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLauncher.FormattingEnabled = True
        Me.PLauncher.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.321", "5.0.0.323", "5.0.0.328", "5.0.0.341", "5.0.0.344", "5.0.0.348", "5.0.0.351", "5.0.0.371", "5.0.0.402", "5.0.0.405", "5.0.0.411", "5.0.0.415", "5.0.0.421", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.442", "5.0.0.451", "5.0.0.459", "5.0.0.463", "5.0.0.464", "5.0.0.484"})
        Me.PLauncher.Location = New System.Drawing.Point(7, 22)
        Me.PLauncher.Name = "PLauncher"
        Me.PLauncher.Size = New System.Drawing.Size(190, 21)
        Me.PLauncher.TabIndex = 208
        '
        'KeyboardBox
        '
        Me.KeyboardBox.Controls.Add(Me.Keyboard)
        Me.KeyboardBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.KeyboardBox.Location = New System.Drawing.Point(421, 144)
        Me.KeyboardBox.Name = "KeyboardBox"
        Me.KeyboardBox.Size = New System.Drawing.Size(203, 53)
        Me.KeyboardBox.TabIndex = 211
        Me.KeyboardBox.TabStop = False
        Me.KeyboardBox.Text = "Virtual Keyboard"
        '
        'Keyboard
        '
        Me.Keyboard.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.Keyboard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Keyboard.DropDownWidth = 225
        Me.Keyboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Keyboard.FormattingEnabled = True
        Me.Keyboard.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.323", "5.0.0.327", "5.0.0.328", "5.0.0.341", "5.0.0.402", "5.0.0.419", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.451", "5.0.0.484"})
        Me.Keyboard.Location = New System.Drawing.Point(6, 21)
        Me.Keyboard.Name = "Keyboard"
        Me.Keyboard.Size = New System.Drawing.Size(189, 21)
        Me.Keyboard.TabIndex = 208
        '
        'FontsBox
        '
        Me.FontsBox.Controls.Add(Me.Fonts)
        Me.FontsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FontsBox.Location = New System.Drawing.Point(3, 76)
        Me.FontsBox.Name = "FontsBox"
        Me.FontsBox.Size = New System.Drawing.Size(203, 53)
        Me.FontsBox.TabIndex = 209
        Me.FontsBox.TabStop = False
        Me.FontsBox.Text = "Fonts"
        '
        'Fonts
        '
        Me.Fonts.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.Fonts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Fonts.DropDownWidth = 225
        Me.Fonts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fonts.FormattingEnabled = True
        Me.Fonts.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.321", "5.0.0.323", "5.0.0.328", "5.0.0.341", "5.0.0.344", "5.0.0.348", "5.0.0.351", "5.0.0.371", "5.0.0.402", "5.0.0.405", "5.0.0.411", "5.0.0.415", "5.0.0.421", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.442", "5.0.0.451", "5.0.0.459", "5.0.0.463", "5.0.0.464", "5.0.0.484"})
        Me.Fonts.Location = New System.Drawing.Point(6, 22)
        Me.Fonts.Name = "Fonts"
        Me.Fonts.Size = New System.Drawing.Size(191, 21)
        Me.Fonts.TabIndex = 208
        '
        'AppMgrBox
        '
        Me.AppMgrBox.Controls.Add(Me.AppManager)
        Me.AppMgrBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AppMgrBox.Location = New System.Drawing.Point(3, 17)
        Me.AppMgrBox.Name = "AppMgrBox"
        Me.AppMgrBox.Size = New System.Drawing.Size(203, 53)
        Me.AppMgrBox.TabIndex = 207
        Me.AppMgrBox.TabStop = False
        Me.AppMgrBox.Text = "App Manager"
        '
        'AppManager
        '
        Me.AppManager.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.AppManager.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AppManager.DropDownWidth = 225
        Me.AppManager.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppManager.FormattingEnabled = True
        Me.AppManager.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.321", "5.0.0.323", "5.0.0.328", "5.0.0.341", "5.0.0.344", "5.0.0.348", "5.0.0.351", "5.0.0.371", "5.0.0.402", "5.0.0.405", "5.0.0.411", "5.0.0.415", "5.0.0.421", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.442", "5.0.0.451", "5.0.0.459", "5.0.0.463", "5.0.0.464", "5.0.0.484"})
        Me.AppManager.Location = New System.Drawing.Point(6, 22)
        Me.AppManager.Name = "AppManager"
        Me.AppManager.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AppManager.Size = New System.Drawing.Size(191, 21)
        Me.AppManager.TabIndex = 197
        '
        'GPSBox
        '
        Me.GPSBox.Controls.Add(Me.GPS)
        Me.GPSBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GPSBox.Location = New System.Drawing.Point(212, 76)
        Me.GPSBox.Name = "GPSBox"
        Me.GPSBox.Size = New System.Drawing.Size(203, 53)
        Me.GPSBox.TabIndex = 206
        Me.GPSBox.TabStop = False
        Me.GPSBox.Text = "GPS"
        '
        'GPS
        '
        Me.GPS.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.GPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GPS.DropDownWidth = 225
        Me.GPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GPS.FormattingEnabled = True
        Me.GPS.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.321", "5.0.0.323", "5.0.0.328", "5.0.0.341", "5.0.0.344", "5.0.0.348", "5.0.0.351", "5.0.0.371", "5.0.0.402", "5.0.0.405", "5.0.0.411", "5.0.0.415", "5.0.0.421", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.442", "5.0.0.451", "5.0.0.459", "5.0.0.463", "5.0.0.464", "5.0.0.484"})
        Me.GPS.Location = New System.Drawing.Point(6, 22)
        Me.GPS.Name = "GPS"
        Me.GPS.Size = New System.Drawing.Size(191, 21)
        Me.GPS.TabIndex = 208
        '
        'VidBox
        '
        Me.VidBox.Controls.Add(Me.VideoCamera)
        Me.VidBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.VidBox.Location = New System.Drawing.Point(212, 144)
        Me.VidBox.Name = "VidBox"
        Me.VidBox.Size = New System.Drawing.Size(203, 53)
        Me.VidBox.TabIndex = 205
        Me.VidBox.TabStop = False
        Me.VidBox.Text = "Video Recorder"
        '
        'VideoCamera
        '
        Me.VideoCamera.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.VideoCamera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VideoCamera.DropDownWidth = 225
        Me.VideoCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoCamera.FormattingEnabled = True
        Me.VideoCamera.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.321", "5.0.0.323", "5.0.0.328", "5.0.0.341", "5.0.0.344", "5.0.0.348", "5.0.0.351", "5.0.0.371", "5.0.0.402", "5.0.0.405", "5.0.0.411", "5.0.0.415", "5.0.0.421", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.442", "5.0.0.451", "5.0.0.459", "5.0.0.463", "5.0.0.464", "5.0.0.484"})
        Me.VideoCamera.Location = New System.Drawing.Point(6, 22)
        Me.VideoCamera.Name = "VideoCamera"
        Me.VideoCamera.Size = New System.Drawing.Size(191, 21)
        Me.VideoCamera.TabIndex = 208
        '
        'CamBox
        '
        Me.CamBox.Controls.Add(Me.Camera)
        Me.CamBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CamBox.Location = New System.Drawing.Point(630, 17)
        Me.CamBox.Name = "CamBox"
        Me.CamBox.Size = New System.Drawing.Size(203, 53)
        Me.CamBox.TabIndex = 204
        Me.CamBox.TabStop = False
        Me.CamBox.Text = "Camera"
        '
        'Camera
        '
        Me.Camera.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.Camera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Camera.DropDownWidth = 225
        Me.Camera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Camera.FormattingEnabled = True
        Me.Camera.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.321", "5.0.0.323", "5.0.0.328", "5.0.0.341", "5.0.0.344", "5.0.0.348", "5.0.0.351", "5.0.0.371", "5.0.0.402", "5.0.0.405", "5.0.0.411", "5.0.0.415", "5.0.0.421", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.442", "5.0.0.451", "5.0.0.459", "5.0.0.463", "5.0.0.464", "5.0.0.484"})
        Me.Camera.Location = New System.Drawing.Point(6, 22)
        Me.Camera.Name = "Camera"
        Me.Camera.Size = New System.Drawing.Size(188, 21)
        Me.Camera.TabIndex = 209
        '
        'BTBox
        '
        Me.BTBox.Controls.Add(Me.Bluetooth)
        Me.BTBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BTBox.Location = New System.Drawing.Point(212, 17)
        Me.BTBox.Name = "BTBox"
        Me.BTBox.Size = New System.Drawing.Size(203, 53)
        Me.BTBox.TabIndex = 203
        Me.BTBox.TabStop = False
        Me.BTBox.Text = "Bluetooth"
        '
        'Bluetooth
        '
        Me.Bluetooth.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.Bluetooth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bluetooth.DropDownWidth = 225
        Me.Bluetooth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bluetooth.FormattingEnabled = True
        Me.Bluetooth.Items.AddRange(New Object() {"5.0.0.320", "5.0.0.321", "5.0.0.323", "5.0.0.328", "5.0.0.341", "5.0.0.344", "5.0.0.348", "5.0.0.351", "5.0.0.371", "5.0.0.402", "5.0.0.405", "5.0.0.411", "5.0.0.415", "5.0.0.421", "5.0.0.425", "5.0.0.428", "5.0.0.436", "5.0.0.442", "5.0.0.451", "5.0.0.459", "5.0.0.463", "5.0.0.464", "5.0.0.484"})
        Me.Bluetooth.Location = New System.Drawing.Point(6, 22)
        Me.Bluetooth.Name = "Bluetooth"
        Me.Bluetooth.Size = New System.Drawing.Size(191, 21)
        Me.Bluetooth.TabIndex = 198
        '
        'BuildHybrid
        '
        Me.BuildHybrid.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BuildHybrid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BuildHybrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.BuildHybrid.Location = New System.Drawing.Point(279, 435)
        Me.BuildHybrid.Name = "BuildHybrid"
        Me.BuildHybrid.Size = New System.Drawing.Size(279, 56)
        Me.BuildHybrid.TabIndex = 182
        Me.BuildHybrid.Text = "Build My Hybrid!"
        Me.ToolTip1.SetToolTip(Me.BuildHybrid, "Build your Hybrid")
        Me.BuildHybrid.UseVisualStyleBackColor = True
        '
        'IaHTab
        '
        Me.IaHTab.BackColor = System.Drawing.SystemColors.Control
        Me.IaHTab.Controls.Add(Me.IaHHelp)
        Me.IaHTab.Controls.Add(Me.InstallTheHybrid)
        Me.IaHTab.Controls.Add(Me.GroupBox3)
        Me.IaHTab.Controls.Add(Me.GroupBox2)
        Me.IaHTab.Controls.Add(Me.IaHPhoneInfoBox)
        Me.IaHTab.Location = New System.Drawing.Point(4, 22)
        Me.IaHTab.Name = "IaHTab"
        Me.IaHTab.Padding = New System.Windows.Forms.Padding(3)
        Me.IaHTab.Size = New System.Drawing.Size(838, 534)
        Me.IaHTab.TabIndex = 6
        Me.IaHTab.Text = "Install-A-Hybrid"
        '
        'IaHHelp
        '
        Me.IaHHelp.AutoSize = True
        Me.IaHHelp.Location = New System.Drawing.Point(797, 519)
        Me.IaHHelp.Name = "IaHHelp"
        Me.IaHHelp.Size = New System.Drawing.Size(33, 13)
        Me.IaHHelp.TabIndex = 272
        Me.IaHHelp.TabStop = True
        Me.IaHHelp.Text = "Help"
        '
        'InstallTheHybrid
        '
        Me.InstallTheHybrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.InstallTheHybrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.InstallTheHybrid.Location = New System.Drawing.Point(319, 480)
        Me.InstallTheHybrid.Name = "InstallTheHybrid"
        Me.InstallTheHybrid.Size = New System.Drawing.Size(201, 32)
        Me.InstallTheHybrid.TabIndex = 247
        Me.InstallTheHybrid.Text = "Install Hybrid"
        Me.ToolTip1.SetToolTip(Me.InstallTheHybrid, "Install the hybrid described above")
        Me.InstallTheHybrid.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.RichTextBox1)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.MaskedTextBox3)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 109)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(334, 317)
        Me.GroupBox3.TabIndex = 210
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Hybrid Info:"
        '
        'TextBox7
        '
        Me.TextBox7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox7.Location = New System.Drawing.Point(6, 100)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(64, 13)
        Me.TextBox7.TabIndex = 253
        Me.TextBox7.Text = "Other:"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 116)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(322, 193)
        Me.RichTextBox1.TabIndex = 252
        Me.RichTextBox1.Text = ""
        Me.ToolTip1.SetToolTip(Me.RichTextBox1, "Other hybrid info")
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox5.Location = New System.Drawing.Point(6, 74)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(64, 13)
        Me.TextBox5.TabIndex = 251
        Me.TextBox5.Text = "Builder:"
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.MaskedTextBox3.Location = New System.Drawing.Point(75, 72)
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MaskedTextBox3.Size = New System.Drawing.Size(253, 21)
        Me.MaskedTextBox3.TabIndex = 250
        Me.ToolTip1.SetToolTip(Me.MaskedTextBox3, "Hybrid Builder")
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox4.Location = New System.Drawing.Point(6, 48)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(64, 13)
        Me.TextBox4.TabIndex = 249
        Me.TextBox4.Text = "Version:"
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.MaskedTextBox2.Location = New System.Drawing.Point(75, 45)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MaskedTextBox2.Size = New System.Drawing.Size(253, 21)
        Me.MaskedTextBox2.TabIndex = 248
        Me.ToolTip1.SetToolTip(Me.MaskedTextBox2, "Hybrid Version")
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(6, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(64, 13)
        Me.TextBox1.TabIndex = 247
        Me.TextBox1.Text = "Title:"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.MaskedTextBox1.Location = New System.Drawing.Point(75, 18)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(253, 21)
        Me.MaskedTextBox1.TabIndex = 208
        Me.ToolTip1.SetToolTip(Me.MaskedTextBox1, "Hybrid title")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.IaHInstallList)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(383, 109)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(431, 317)
        Me.GroupBox2.TabIndex = 209
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Files to be installed:"
        '
        'IaHInstallList
        '
        Me.IaHInstallList.AllowDrop = True
        Me.IaHInstallList.FormattingEnabled = True
        Me.IaHInstallList.ItemHeight = 16
        Me.IaHInstallList.Location = New System.Drawing.Point(6, 19)
        Me.IaHInstallList.Name = "IaHInstallList"
        Me.IaHInstallList.Size = New System.Drawing.Size(417, 276)
        Me.IaHInstallList.TabIndex = 207
        Me.ToolTip1.SetToolTip(Me.IaHInstallList, "Files from this hybrid to be installed to your device")
        '
        'IaHPhoneInfoBox
        '
        Me.IaHPhoneInfoBox.Controls.Add(Me.PassBox2)
        Me.IaHPhoneInfoBox.Controls.Add(Me.DevicePass2)
        Me.IaHPhoneInfoBox.Controls.Add(Me.PIN2)
        Me.IaHPhoneInfoBox.Controls.Add(Me.IaHConnect)
        Me.IaHPhoneInfoBox.Controls.Add(Me.UserPin2)
        Me.IaHPhoneInfoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.IaHPhoneInfoBox.Location = New System.Drawing.Point(11, 10)
        Me.IaHPhoneInfoBox.Name = "IaHPhoneInfoBox"
        Me.IaHPhoneInfoBox.Size = New System.Drawing.Size(207, 93)
        Me.IaHPhoneInfoBox.TabIndex = 206
        Me.IaHPhoneInfoBox.TabStop = False
        Me.IaHPhoneInfoBox.Text = "Phone Info:"
        '
        'PassBox2
        '
        Me.PassBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PassBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PassBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PassBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PassBox2.Location = New System.Drawing.Point(7, 41)
        Me.PassBox2.Name = "PassBox2"
        Me.PassBox2.ReadOnly = True
        Me.PassBox2.Size = New System.Drawing.Size(64, 13)
        Me.PassBox2.TabIndex = 247
        Me.PassBox2.Text = "Password:"
        '
        'DevicePass2
        '
        Me.DevicePass2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.DevicePass2.Location = New System.Drawing.Point(76, 37)
        Me.DevicePass2.Name = "DevicePass2"
        Me.DevicePass2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.DevicePass2.Size = New System.Drawing.Size(86, 21)
        Me.DevicePass2.TabIndex = 208
        Me.DevicePass2.UseSystemPasswordChar = True
        '
        'PIN2
        '
        Me.PIN2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PIN2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PIN2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PIN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PIN2.Location = New System.Drawing.Point(40, 18)
        Me.PIN2.Name = "PIN2"
        Me.PIN2.ReadOnly = True
        Me.PIN2.Size = New System.Drawing.Size(30, 13)
        Me.PIN2.TabIndex = 244
        Me.PIN2.Text = "PIN:"
        '
        'IaHConnect
        '
        Me.IaHConnect.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.IaHConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.IaHConnect.Location = New System.Drawing.Point(3, 66)
        Me.IaHConnect.Name = "IaHConnect"
        Me.IaHConnect.Size = New System.Drawing.Size(201, 24)
        Me.IaHConnect.TabIndex = 246
        Me.IaHConnect.Text = "Connect"
        Me.ToolTip1.SetToolTip(Me.IaHConnect, "Connect to your phone - make sure its plugged in!")
        Me.IaHConnect.UseVisualStyleBackColor = True
        '
        'UserPin2
        '
        Me.UserPin2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.UserPin2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UserPin2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UserPin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.UserPin2.Location = New System.Drawing.Point(76, 18)
        Me.UserPin2.Name = "UserPin2"
        Me.UserPin2.ReadOnly = True
        Me.UserPin2.Size = New System.Drawing.Size(86, 13)
        Me.UserPin2.TabIndex = 245
        Me.UserPin2.Text = "Not Connected"
        '
        'ToolsTab
        '
        Me.ToolsTab.BackColor = System.Drawing.SystemColors.Control
        Me.ToolsTab.Controls.Add(Me.InstallCODonDrag)
        Me.ToolsTab.Controls.Add(Me.DataGridView1)
        Me.ToolsTab.Controls.Add(Me.JavaLoaderProgress)
        Me.ToolsTab.Controls.Add(Me.ThirdPartyAppsBox)
        Me.ToolsTab.Controls.Add(Me.PhoneHelp)
        Me.ToolsTab.Controls.Add(Me.ReadCount)
        Me.ToolsTab.Controls.Add(Me.OtherBox)
        Me.ToolsTab.Controls.Add(Me.PhoneInfoBox)
        Me.ToolsTab.Controls.Add(Me.CODFilesBox)
        Me.ToolsTab.Controls.Add(Me.FileSystemBox)
        Me.ToolsTab.Controls.Add(Me.EventLogBox)
        Me.ToolsTab.Controls.Add(Me.JavaLoaderBox)
        Me.ToolsTab.Location = New System.Drawing.Point(4, 22)
        Me.ToolsTab.Name = "ToolsTab"
        Me.ToolsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ToolsTab.Size = New System.Drawing.Size(838, 534)
        Me.ToolsTab.TabIndex = 5
        Me.ToolsTab.Text = "Phone Tools"
        Me.ToolTip1.SetToolTip(Me.ToolsTab, "For all your Phone Tool needs!")
        '
        'InstallCODonDrag
        '
        Me.InstallCODonDrag.AutoSize = True
        Me.InstallCODonDrag.Checked = My.MySettings.Default.InstallCODonDrag
        Me.InstallCODonDrag.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "InstallCODonDrag", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.InstallCODonDrag.Location = New System.Drawing.Point(326, 478)
        Me.InstallCODonDrag.Name = "InstallCODonDrag"
        Me.InstallCODonDrag.Size = New System.Drawing.Size(178, 17)
        Me.InstallCODonDrag.TabIndex = 238
        Me.InstallCODonDrag.Text = "Install .CODs on drag/drop"
        Me.InstallCODonDrag.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowDrop = True
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DataGridView1.Location = New System.Drawing.Point(326, 8)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.Size = New System.Drawing.Size(466, 464)
        Me.DataGridView1.TabIndex = 220
        Me.DataGridView1.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "File Name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 88
        '
        'Column2
        '
        Me.Column2.HeaderText = "Version"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 74
        '
        'Column3
        '
        Me.Column3.HeaderText = "Size"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 56
        '
        'JavaLoaderProgress
        '
        Me.JavaLoaderProgress.Location = New System.Drawing.Point(37, 500)
        Me.JavaLoaderProgress.Name = "JavaLoaderProgress"
        Me.JavaLoaderProgress.Size = New System.Drawing.Size(755, 20)
        Me.JavaLoaderProgress.TabIndex = 219
        '
        'ThirdPartyAppsBox
        '
        Me.ThirdPartyAppsBox.Controls.Add(Me.RestoreApps)
        Me.ThirdPartyAppsBox.Controls.Add(Me.SaveApps)
        Me.ThirdPartyAppsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ThirdPartyAppsBox.Location = New System.Drawing.Point(70, 242)
        Me.ThirdPartyAppsBox.Name = "ThirdPartyAppsBox"
        Me.ThirdPartyAppsBox.Size = New System.Drawing.Size(207, 52)
        Me.ThirdPartyAppsBox.TabIndex = 218
        Me.ThirdPartyAppsBox.TabStop = False
        Me.ThirdPartyAppsBox.Text = "Third Party Apps:"
        '
        'RestoreApps
        '
        Me.RestoreApps.Enabled = False
        Me.RestoreApps.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RestoreApps.Location = New System.Drawing.Point(103, 18)
        Me.RestoreApps.Name = "RestoreApps"
        Me.RestoreApps.Size = New System.Drawing.Size(99, 29)
        Me.RestoreApps.TabIndex = 211
        Me.RestoreApps.Text = "Restore"
        Me.ToolTip1.SetToolTip(Me.RestoreApps, "Restore Third Party Apps from connected device")
        Me.RestoreApps.UseVisualStyleBackColor = True
        '
        'SaveApps
        '
        Me.SaveApps.Enabled = False
        Me.SaveApps.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SaveApps.Location = New System.Drawing.Point(3, 18)
        Me.SaveApps.Name = "SaveApps"
        Me.SaveApps.Size = New System.Drawing.Size(99, 29)
        Me.SaveApps.TabIndex = 210
        Me.SaveApps.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.SaveApps, "Save Third Part Apps tfromconnected device")
        Me.SaveApps.UseVisualStyleBackColor = True
        '
        'PhoneHelp
        '
        Me.PhoneHelp.AutoSize = True
        Me.PhoneHelp.Location = New System.Drawing.Point(797, 519)
        Me.PhoneHelp.Name = "PhoneHelp"
        Me.PhoneHelp.Size = New System.Drawing.Size(33, 13)
        Me.PhoneHelp.TabIndex = 217
        Me.PhoneHelp.TabStop = True
        Me.PhoneHelp.Text = "Help"
        '
        'ReadCount
        '
        Me.ReadCount.AutoSize = True
        Me.ReadCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadCount.Location = New System.Drawing.Point(699, 484)
        Me.ReadCount.Name = "ReadCount"
        Me.ReadCount.Size = New System.Drawing.Size(0, 13)
        Me.ReadCount.TabIndex = 210
        '
        'OtherBox
        '
        Me.OtherBox.Controls.Add(Me.Label2)
        Me.OtherBox.Controls.Add(Me.RecoverMemoryAmount)
        Me.OtherBox.Controls.Add(Me.RecoveryMem)
        Me.OtherBox.Controls.Add(Me.WipeDevice)
        Me.OtherBox.Controls.Add(Me.FactoryReset)
        Me.OtherBox.Controls.Add(Me.SyncTime)
        Me.OtherBox.Controls.Add(Me.Screenshot)
        Me.OtherBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OtherBox.Location = New System.Drawing.Point(26, 375)
        Me.OtherBox.Name = "OtherBox"
        Me.OtherBox.Size = New System.Drawing.Size(283, 112)
        Me.OtherBox.TabIndex = 209
        Me.OtherBox.TabStop = False
        Me.OtherBox.Text = "Other:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(224, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 221
        Me.Label2.Text = "MB"
        '
        'RecoverMemoryAmount
        '
        Me.RecoverMemoryAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RecoverMemoryAmount.Location = New System.Drawing.Point(175, 17)
        Me.RecoverMemoryAmount.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.RecoverMemoryAmount.Name = "RecoverMemoryAmount"
        Me.RecoverMemoryAmount.Size = New System.Drawing.Size(49, 20)
        Me.RecoverMemoryAmount.TabIndex = 219
        '
        'RecoveryMem
        '
        Me.RecoveryMem.Enabled = False
        Me.RecoveryMem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RecoveryMem.Location = New System.Drawing.Point(3, 15)
        Me.RecoveryMem.Name = "RecoveryMem"
        Me.RecoveryMem.Size = New System.Drawing.Size(166, 30)
        Me.RecoveryMem.TabIndex = 220
        Me.RecoveryMem.Text = "Recover Memory"
        Me.ToolTip1.SetToolTip(Me.RecoveryMem, "Attempts to recover memory on the connected device")
        Me.RecoveryMem.UseVisualStyleBackColor = True
        '
        'WipeDevice
        '
        Me.WipeDevice.Enabled = False
        Me.WipeDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.WipeDevice.ForeColor = System.Drawing.Color.Red
        Me.WipeDevice.Location = New System.Drawing.Point(147, 78)
        Me.WipeDevice.Name = "WipeDevice"
        Me.WipeDevice.Size = New System.Drawing.Size(135, 29)
        Me.WipeDevice.TabIndex = 4
        Me.WipeDevice.Text = "Wipe Device"
        Me.ToolTip1.SetToolTip(Me.WipeDevice, "Wipe file system of connected device")
        Me.WipeDevice.UseVisualStyleBackColor = True
        '
        'FactoryReset
        '
        Me.FactoryReset.Enabled = False
        Me.FactoryReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.FactoryReset.ForeColor = System.Drawing.Color.Red
        Me.FactoryReset.Location = New System.Drawing.Point(3, 78)
        Me.FactoryReset.Name = "FactoryReset"
        Me.FactoryReset.Size = New System.Drawing.Size(135, 29)
        Me.FactoryReset.TabIndex = 6
        Me.FactoryReset.Text = "Factory Reset"
        Me.ToolTip1.SetToolTip(Me.FactoryReset, "Factory reset your device")
        Me.FactoryReset.UseVisualStyleBackColor = True
        '
        'SyncTime
        '
        Me.SyncTime.Enabled = False
        Me.SyncTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SyncTime.Location = New System.Drawing.Point(147, 47)
        Me.SyncTime.Name = "SyncTime"
        Me.SyncTime.Size = New System.Drawing.Size(135, 29)
        Me.SyncTime.TabIndex = 5
        Me.SyncTime.Text = "Sync Time"
        Me.ToolTip1.SetToolTip(Me.SyncTime, "Sync time to computer time")
        Me.SyncTime.UseVisualStyleBackColor = True
        '
        'Screenshot
        '
        Me.Screenshot.Enabled = False
        Me.Screenshot.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Screenshot.Location = New System.Drawing.Point(3, 47)
        Me.Screenshot.Name = "Screenshot"
        Me.Screenshot.Size = New System.Drawing.Size(135, 29)
        Me.Screenshot.TabIndex = 1
        Me.Screenshot.Text = "Screenshot"
        Me.ToolTip1.SetToolTip(Me.Screenshot, "Take a screenshot of connected device")
        Me.Screenshot.UseVisualStyleBackColor = True
        '
        'PhoneInfoBox
        '
        Me.PhoneInfoBox.Controls.Add(Me.PassBox)
        Me.PhoneInfoBox.Controls.Add(Me.DevicePass)
        Me.PhoneInfoBox.Controls.Add(Me.PIN)
        Me.PhoneInfoBox.Controls.Add(Me.ConnectPhone)
        Me.PhoneInfoBox.Controls.Add(Me.UserPIN)
        Me.PhoneInfoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PhoneInfoBox.Location = New System.Drawing.Point(70, 8)
        Me.PhoneInfoBox.Name = "PhoneInfoBox"
        Me.PhoneInfoBox.Size = New System.Drawing.Size(207, 93)
        Me.PhoneInfoBox.TabIndex = 205
        Me.PhoneInfoBox.TabStop = False
        Me.PhoneInfoBox.Text = "Phone Info:"
        '
        'PassBox
        '
        Me.PassBox.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PassBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PassBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PassBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PassBox.Location = New System.Drawing.Point(7, 41)
        Me.PassBox.Name = "PassBox"
        Me.PassBox.ReadOnly = True
        Me.PassBox.Size = New System.Drawing.Size(64, 13)
        Me.PassBox.TabIndex = 247
        Me.PassBox.Text = "Password:"
        '
        'DevicePass
        '
        Me.DevicePass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.DevicePass.Location = New System.Drawing.Point(76, 37)
        Me.DevicePass.Name = "DevicePass"
        Me.DevicePass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.DevicePass.Size = New System.Drawing.Size(86, 21)
        Me.DevicePass.TabIndex = 208
        Me.DevicePass.UseSystemPasswordChar = True
        '
        'PIN
        '
        Me.PIN.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PIN.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PIN.Location = New System.Drawing.Point(40, 18)
        Me.PIN.Name = "PIN"
        Me.PIN.ReadOnly = True
        Me.PIN.Size = New System.Drawing.Size(30, 13)
        Me.PIN.TabIndex = 244
        Me.PIN.Text = "PIN:"
        '
        'ConnectPhone
        '
        Me.ConnectPhone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ConnectPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ConnectPhone.Location = New System.Drawing.Point(3, 60)
        Me.ConnectPhone.Name = "ConnectPhone"
        Me.ConnectPhone.Size = New System.Drawing.Size(201, 29)
        Me.ConnectPhone.TabIndex = 209
        Me.ConnectPhone.Text = "Connect"
        Me.ToolTip1.SetToolTip(Me.ConnectPhone, "Connect to your phone - make sure its plugged in!")
        Me.ConnectPhone.UseVisualStyleBackColor = True
        '
        'UserPIN
        '
        Me.UserPIN.AccessibleRole = System.Windows.Forms.AccessibleRole.None
    End Sub

End Class
