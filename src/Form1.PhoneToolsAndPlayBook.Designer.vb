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
        Me.MaskedTextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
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
        Me.MaskedTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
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
        Me.MaskedTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.UserPIN.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UserPIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UserPIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.UserPIN.Location = New System.Drawing.Point(76, 18)
        Me.UserPIN.Name = "UserPIN"
        Me.UserPIN.ReadOnly = True
        Me.UserPIN.Size = New System.Drawing.Size(86, 13)
        Me.UserPIN.TabIndex = 245
        Me.UserPIN.Text = "Not Connected"
        '
        'CODFilesBox
        '
        Me.CODFilesBox.Controls.Add(Me.SaveAllCods)
        Me.CODFilesBox.Controls.Add(Me.SaveCOD)
        Me.CODFilesBox.Controls.Add(Me.RemoveCOD)
        Me.CODFilesBox.Controls.Add(Me.InstallCOD)
        Me.CODFilesBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CODFilesBox.Location = New System.Drawing.Point(70, 104)
        Me.CODFilesBox.Name = "CODFilesBox"
        Me.CODFilesBox.Size = New System.Drawing.Size(207, 85)
        Me.CODFilesBox.TabIndex = 301
        Me.CODFilesBox.TabStop = False
        Me.CODFilesBox.Text = ".COD Files:"
        '
        'InstallCOD
        '
        Me.InstallCOD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstallCOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.InstallCOD.Location = New System.Drawing.Point(3, 18)
        Me.InstallCOD.Name = "InstallCOD"
        Me.InstallCOD.Size = New System.Drawing.Size(99, 29)
        Me.InstallCOD.TabIndex = 302
        Me.InstallCOD.Text = "Install"
        Me.ToolTip1.SetToolTip(Me.InstallCOD, "Install .COD files on the connected device")
        Me.InstallCOD.UseVisualStyleBackColor = True
        '
        'RemoveCOD
        '
        Me.RemoveCOD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveCOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RemoveCOD.Location = New System.Drawing.Point(103, 18)
        Me.RemoveCOD.Name = "RemoveCOD"
        Me.RemoveCOD.Size = New System.Drawing.Size(99, 29)
        Me.RemoveCOD.TabIndex = 303
        Me.RemoveCOD.Text = "Remove"
        Me.ToolTip1.SetToolTip(Me.RemoveCOD, "Remove the selected .COD files from the connected device")
        Me.RemoveCOD.UseVisualStyleBackColor = True
        '
        'SaveCOD
        '
        Me.SaveCOD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SaveCOD.Location = New System.Drawing.Point(3, 50)
        Me.SaveCOD.Name = "SaveCOD"
        Me.SaveCOD.Size = New System.Drawing.Size(99, 29)
        Me.SaveCOD.TabIndex = 304
        Me.SaveCOD.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.SaveCOD, "Save the selected .COD files from the connected device")
        Me.SaveCOD.UseVisualStyleBackColor = True
        '
        'SaveAllCods
        '
        Me.SaveAllCods.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveAllCods.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SaveAllCods.Location = New System.Drawing.Point(103, 50)
        Me.SaveAllCods.Name = "SaveAllCods"
        Me.SaveAllCods.Size = New System.Drawing.Size(99, 29)
        Me.SaveAllCods.TabIndex = 305
        Me.SaveAllCods.Text = "Save All"
        Me.ToolTip1.SetToolTip(Me.SaveAllCods, "Save all .COD files from the connected device")
        Me.SaveAllCods.UseVisualStyleBackColor = True
        '
        'FileSystemBox
        '
        Me.FileSystemBox.Controls.Add(Me.SaveRead)
        Me.FileSystemBox.Controls.Add(Me.ReadFiles)
        Me.FileSystemBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FileSystemBox.Location = New System.Drawing.Point(70, 190)
        Me.FileSystemBox.Name = "FileSystemBox"
        Me.FileSystemBox.Size = New System.Drawing.Size(207, 52)
        Me.FileSystemBox.TabIndex = 306
        Me.FileSystemBox.TabStop = False
        Me.FileSystemBox.Text = "File System:"
        '
        'ReadFiles
        '
        Me.ReadFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReadFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReadFiles.Location = New System.Drawing.Point(3, 18)
        Me.ReadFiles.Name = "ReadFiles"
        Me.ReadFiles.Size = New System.Drawing.Size(99, 29)
        Me.ReadFiles.TabIndex = 307
        Me.ReadFiles.Text = "Read"
        Me.ToolTip1.SetToolTip(Me.ReadFiles, "Read the .COD files on the connected device")
        Me.ReadFiles.UseVisualStyleBackColor = True
        '
        'SaveRead
        '
        Me.SaveRead.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SaveRead.Location = New System.Drawing.Point(103, 18)
        Me.SaveRead.Name = "SaveRead"
        Me.SaveRead.Size = New System.Drawing.Size(99, 29)
        Me.SaveRead.TabIndex = 308
        Me.SaveRead.Text = "Save Read"
        Me.ToolTip1.SetToolTip(Me.SaveRead, "Save the read of the connected device to a text file")
        Me.SaveRead.UseVisualStyleBackColor = True
        '
        'EventLogBox
        '
        Me.EventLogBox.Controls.Add(Me.ClearEventLog)
        Me.EventLogBox.Controls.Add(Me.SaveEventLog)
        Me.EventLogBox.Controls.Add(Me.ReadEventLog)
        Me.EventLogBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.EventLogBox.Location = New System.Drawing.Point(70, 297)
        Me.EventLogBox.Name = "EventLogBox"
        Me.EventLogBox.Size = New System.Drawing.Size(207, 75)
        Me.EventLogBox.TabIndex = 309
        Me.EventLogBox.TabStop = False
        Me.EventLogBox.Text = "Event Log:"
        '
        'ReadEventLog
        '
        Me.ReadEventLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReadEventLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ReadEventLog.Location = New System.Drawing.Point(3, 18)
        Me.ReadEventLog.Name = "ReadEventLog"
        Me.ReadEventLog.Size = New System.Drawing.Size(99, 29)
        Me.ReadEventLog.TabIndex = 310
        Me.ReadEventLog.Text = "Read"
        Me.ToolTip1.SetToolTip(Me.ReadEventLog, "Read the event log of the connected device")
        Me.ReadEventLog.UseVisualStyleBackColor = True
        '
        'SaveEventLog
        '
        Me.SaveEventLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveEventLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SaveEventLog.Location = New System.Drawing.Point(103, 18)
        Me.SaveEventLog.Name = "SaveEventLog"
        Me.SaveEventLog.Size = New System.Drawing.Size(99, 29)
        Me.SaveEventLog.TabIndex = 311
        Me.SaveEventLog.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.SaveEventLog, "Save the event log of the connected device to a text file")
        Me.SaveEventLog.UseVisualStyleBackColor = True
        '
        'ClearEventLog
        '
        Me.ClearEventLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearEventLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearEventLog.Location = New System.Drawing.Point(3, 48)
        Me.ClearEventLog.Name = "ClearEventLog"
        Me.ClearEventLog.Size = New System.Drawing.Size(199, 24)
        Me.ClearEventLog.TabIndex = 312
        Me.ClearEventLog.Text = "Clear"
        Me.ToolTip1.SetToolTip(Me.ClearEventLog, "Clear the event log of the connected device")
        Me.ClearEventLog.UseVisualStyleBackColor = True
        '
        'JavaLoaderBox
        '
        Me.JavaLoaderBox.AllowDrop = True
        Me.JavaLoaderBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JavaLoaderBox.FormattingEnabled = True
        Me.JavaLoaderBox.Location = New System.Drawing.Point(326, 8)
        Me.JavaLoaderBox.Name = "JavaLoaderBox"
        Me.JavaLoaderBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.JavaLoaderBox.Size = New System.Drawing.Size(466, 459)
        Me.JavaLoaderBox.TabIndex = 313
        '
        'PlayBookTab
        '
        Me.PlayBookTab.BackColor = System.Drawing.SystemColors.Control
        Me.PlayBookTab.Controls.Add(Me.FilesGroupBox)
        Me.PlayBookTab.Controls.Add(Me.PBDeviceInfoBox)
        Me.PlayBookTab.Controls.Add(Me.HideInfoBox)
        Me.PlayBookTab.Controls.Add(Me.GroupBox7)
        Me.PlayBookTab.Controls.Add(Me.GroupBox6)
        Me.PlayBookTab.Controls.Add(Me.BarFolderBox)
        Me.PlayBookTab.Controls.Add(Me.AddBar)
        Me.PlayBookTab.Controls.Add(Me.ClearBars)
        Me.PlayBookTab.Controls.Add(Me.InstallToPB)
        Me.PlayBookTab.Controls.Add(Me.UninstallFromPB)
        Me.PlayBookTab.Controls.Add(Me.ListPBApps)
        Me.PlayBookTab.Controls.Add(Me.PBDeviceInfo)
        Me.PlayBookTab.Controls.Add(Me.SavePBDeviceInfo)
        Me.PlayBookTab.Controls.Add(Me.SaveAppRead)
        Me.PlayBookTab.Controls.Add(Me.LaunchPBDrive)
        Me.PlayBookTab.Controls.Add(Me.LaunchBarPackager)
        Me.PlayBookTab.Controls.Add(Me.LaunchOnPB)
        Me.PlayBookTab.Controls.Add(Me.LaunchBarAfterInstall)
        Me.PlayBookTab.Controls.Add(Me.HideSystemApps)
        Me.PlayBookTab.Controls.Add(Me.AutoAddBAR)
        Me.PlayBookTab.Controls.Add(Me.InstallFileOnDrag)
        Me.PlayBookTab.Controls.Add(Me.DisplayEventLog)
        Me.PlayBookTab.Controls.Add(Me.PlayBookWarning)
        Me.PlayBookTab.Controls.Add(Me.txtResults)
        Me.PlayBookTab.Controls.Add(Me.PlayBookProgressBar)
        Me.PlayBookTab.Controls.Add(Me.PlayBookHelp)
        Me.PlayBookTab.Location = New System.Drawing.Point(4, 22)
        Me.PlayBookTab.Name = "PlayBookTab"
        Me.PlayBookTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PlayBookTab.Size = New System.Drawing.Size(838, 534)
        Me.PlayBookTab.TabIndex = 7
        Me.PlayBookTab.Text = "PlayBook"
        Me.ToolTip1.SetToolTip(Me.PlayBookTab, "Install and manage apps on your PlayBook")
        '
        'FilesGroupBox
        '
        Me.FilesGroupBox.Controls.Add(Me.DragDropBar)
        Me.FilesGroupBox.Controls.Add(Me.PBBox)
        Me.FilesGroupBox.Controls.Add(Me.CheckAllBarsApks)
        Me.FilesGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FilesGroupBox.Location = New System.Drawing.Point(8, 6)
        Me.FilesGroupBox.Name = "FilesGroupBox"
        Me.FilesGroupBox.Size = New System.Drawing.Size(400, 330)
        Me.FilesGroupBox.TabIndex = 314
        Me.FilesGroupBox.TabStop = False
        Me.FilesGroupBox.Text = "Files:"
        '
        'DragDropBar
        '
        Me.DragDropBar.AllowDrop = True
        Me.DragDropBar.BackColor = System.Drawing.SystemColors.Window
        Me.DragDropBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.DragDropBar.Location = New System.Drawing.Point(6, 19)
        Me.DragDropBar.Name = "DragDropBar"
        Me.DragDropBar.Size = New System.Drawing.Size(388, 289)
        Me.DragDropBar.TabIndex = 315
        Me.DragDropBar.Text = "Drag and drop your .BAR/.APK files here"
        Me.DragDropBar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBBox
        '
        Me.PBBox.CheckOnClick = True
        Me.PBBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PBBox.FormattingEnabled = True
        Me.PBBox.HorizontalScrollbar = True
        Me.PBBox.Location = New System.Drawing.Point(6, 19)
        Me.PBBox.Name = "PBBox"
        Me.PBBox.Size = New System.Drawing.Size(388, 289)
        Me.PBBox.TabIndex = 316
        '
        'CheckAllBarsApks
        '
        Me.CheckAllBarsApks.AutoSize = True
        Me.CheckAllBarsApks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckAllBarsApks.Location = New System.Drawing.Point(6, 311)
        Me.CheckAllBarsApks.Name = "CheckAllBarsApks"
        Me.CheckAllBarsApks.Size = New System.Drawing.Size(58, 13)
        Me.CheckAllBarsApks.TabIndex = 317
        Me.CheckAllBarsApks.TabStop = True
        Me.CheckAllBarsApks.Text = "Check All"
        '
        'PBDeviceInfoBox
        '
        Me.PBDeviceInfoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PBDeviceInfoBox.Location = New System.Drawing.Point(8, 342)
        Me.PBDeviceInfoBox.Name = "PBDeviceInfoBox"
        Me.PBDeviceInfoBox.ReadOnly = True
        Me.PBDeviceInfoBox.Size = New System.Drawing.Size(400, 134)
        Me.PBDeviceInfoBox.TabIndex = 318
        Me.PBDeviceInfoBox.Text = ""
        Me.PBDeviceInfoBox.Visible = False
        '
        'HideInfoBox
        '
        Me.HideInfoBox.AutoSize = True
        Me.HideInfoBox.Visible = False
        Me.HideInfoBox.Location = New System.Drawing.Point(8, 480)
        Me.HideInfoBox.Name = "HideInfoBox"
        Me.HideInfoBox.Size = New System.Drawing.Size(58, 13)
        Me.HideInfoBox.TabIndex = 319
        Me.HideInfoBox.TabStop = True
        Me.HideInfoBox.Text = "Hide Info"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RememberPlayBookPass)
        Me.GroupBox7.Controls.Add(Me.SavePlayBookIP)
        Me.GroupBox7.Controls.Add(Me.PBIPHelp)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.PlayBookPassword)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.PlayBookIP)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox7.Location = New System.Drawing.Point(420, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(410, 75)
        Me.GroupBox7.TabIndex = 320
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "PlayBook:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 321
        Me.Label3.Text = "IP:"
        '
        'PlayBookIP
        '
        Me.PlayBookIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayBookIP.Location = New System.Drawing.Point(80, 19)
        Me.PlayBookIP.Name = "PlayBookIP"
        Me.PlayBookIP.Size = New System.Drawing.Size(130, 20)
        Me.PlayBookIP.TabIndex = 322
        Me.PlayBookIP.Text = "192.168.0.1"
        Me.ToolTip1.SetToolTip(Me.PlayBookIP, "Your PlayBook's IP address")
        '
        'PBIPHelp
        '
        Me.PBIPHelp.AutoSize = True
        Me.PBIPHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PBIPHelp.Location = New System.Drawing.Point(214, 22)
        Me.PBIPHelp.Name = "PBIPHelp"
        Me.PBIPHelp.Size = New System.Drawing.Size(10, 13)
        Me.PBIPHelp.TabIndex = 323
        Me.PBIPHelp.TabStop = True
        Me.PBIPHelp.Text = "?"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 324
        Me.Label7.Text = "Password:"
        '
        'PlayBookPassword
        '
        Me.PlayBookPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PlayBookPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayBookPassword.Location = New System.Drawing.Point(80, 45)
        Me.PlayBookPassword.Name = "PlayBookPassword"
        Me.PlayBookPassword.Size = New System.Drawing.Size(130, 20)
        Me.PlayBookPassword.TabIndex = 325
        Me.PlayBookPassword.Text = ""
        '
        'SavePlayBookIP
        '
        Me.SavePlayBookIP.AutoSize = True
        Me.SavePlayBookIP.Checked = Global.IxveRen.My.MySettings.Default.RememberIP
        Me.SavePlayBookIP.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "RememberIP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SavePlayBookIP.Location = New System.Drawing.Point(240, 20)
        Me.SavePlayBookIP.Name = "SavePlayBookIP"
        Me.SavePlayBookIP.Size = New System.Drawing.Size(110, 17)
        Me.SavePlayBookIP.TabIndex = 326
        Me.SavePlayBookIP.Text = "Remember IP"
        Me.ToolTip1.SetToolTip(Me.SavePlayBookIP, "Remember your PlayBook's IP")
        Me.SavePlayBookIP.UseVisualStyleBackColor = True
        '
        'RememberPlayBookPass
        '
        Me.RememberPlayBookPass.AutoSize = True
        Me.RememberPlayBookPass.Checked = Global.IxveRen.My.MySettings.Default.RememberPass
        Me.RememberPlayBookPass.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "RememberPass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RememberPlayBookPass.Location = New System.Drawing.Point(240, 46)
        Me.RememberPlayBookPass.Name = "RememberPlayBookPass"
        Me.RememberPlayBookPass.Size = New System.Drawing.Size(150, 17)
        Me.RememberPlayBookPass.TabIndex = 327
        Me.RememberPlayBookPass.Text = "Remember Password"
        Me.ToolTip1.SetToolTip(Me.RememberPlayBookPass, "Remember your PlayBook's password")
        Me.RememberPlayBookPass.UseVisualStyleBackColor = True
        Me.SavePlayBookIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RememberPlayBookPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RemoteBarStatus)
        Me.GroupBox6.Controls.Add(Me.BarDownloadProgress)
        Me.GroupBox6.Controls.Add(Me.RemoteBarLink)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.Location = New System.Drawing.Point(420, 86)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(410, 75)
        Me.GroupBox6.TabIndex = 328
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Remote .BAR:"
        '
        'RemoteBarLink
        '
        Me.RemoteBarLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteBarLink.Location = New System.Drawing.Point(6, 19)
        Me.RemoteBarLink.Name = "RemoteBarLink"
        Me.RemoteBarLink.Size = New System.Drawing.Size(398, 20)
        Me.RemoteBarLink.TabIndex = 329
        Me.RemoteBarLink.Text = "Enter a link to a .BAR file you would like to install"
        '
        'BarDownloadProgress
        '
        Me.BarDownloadProgress.Location = New System.Drawing.Point(6, 45)
        Me.BarDownloadProgress.Name = "BarDownloadProgress"
        Me.BarDownloadProgress.Size = New System.Drawing.Size(250, 20)
        Me.BarDownloadProgress.TabIndex = 330
        '
        'RemoteBarStatus
        '
        Me.RemoteBarStatus.AutoSize = True
        Me.RemoteBarStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteBarStatus.Location = New System.Drawing.Point(262, 48)
        Me.RemoteBarStatus.Name = "RemoteBarStatus"
        Me.RemoteBarStatus.Size = New System.Drawing.Size(4, 13)
        Me.RemoteBarStatus.TabIndex = 331
        Me.RemoteBarStatus.Text = ""
        '
        'BarFolderBox
        '
        Me.BarFolderBox.Controls.Add(Me.BrowseForBAR)
        Me.BarFolderBox.Controls.Add(Me.BarFolder)
        Me.BarFolderBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarFolderBox.Location = New System.Drawing.Point(420, 166)
        Me.BarFolderBox.Name = "BarFolderBox"
        Me.BarFolderBox.Size = New System.Drawing.Size(410, 50)
        Me.BarFolderBox.TabIndex = 332
        Me.BarFolderBox.TabStop = False
        Me.BarFolderBox.Text = ".BAR Folder:"
        Me.BarFolderBox.Visible = False
        '
        'BarFolder
        '
        Me.BarFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarFolder.Location = New System.Drawing.Point(6, 21)
        Me.BarFolder.Name = "BarFolder"
        Me.BarFolder.Size = New System.Drawing.Size(310, 20)
        Me.BarFolder.TabIndex = 333
        Me.BarFolder.Text = ""
        '
        'BrowseForBAR
        '
        Me.BrowseForBAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BrowseForBAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BrowseForBAR.Location = New System.Drawing.Point(320, 17)
        Me.BrowseForBAR.Name = "BrowseForBAR"
        Me.BrowseForBAR.Size = New System.Drawing.Size(84, 26)
        Me.BrowseForBAR.TabIndex = 334
        Me.BrowseForBAR.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.BrowseForBAR, "Choose the folder of your .BAR files")
        Me.BrowseForBAR.UseVisualStyleBackColor = True
        '
        'AddBar
        '
        Me.AddBar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AddBar.Location = New System.Drawing.Point(420, 222)
        Me.AddBar.Name = "AddBar"
        Me.AddBar.Size = New System.Drawing.Size(100, 30)
        Me.AddBar.TabIndex = 335
        Me.AddBar.Text = "Add Files"
        Me.ToolTip1.SetToolTip(Me.AddBar, "Add .BAR/.APK files")
        Me.AddBar.UseVisualStyleBackColor = True
        '
        'ClearBars
        '
        Me.ClearBars.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearBars.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ClearBars.Location = New System.Drawing.Point(525, 222)
        Me.ClearBars.Name = "ClearBars"
        Me.ClearBars.Size = New System.Drawing.Size(100, 30)
        Me.ClearBars.TabIndex = 336
        Me.ClearBars.Text = "Clear"
        Me.ToolTip1.SetToolTip(Me.ClearBars, "Clear the file list")
        Me.ClearBars.UseVisualStyleBackColor = True
        '
        'InstallToPB
        '
        Me.InstallToPB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InstallToPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.InstallToPB.Location = New System.Drawing.Point(630, 222)
        Me.InstallToPB.Name = "InstallToPB"
        Me.InstallToPB.Size = New System.Drawing.Size(100, 30)
        Me.InstallToPB.TabIndex = 337
        Me.InstallToPB.Text = "Install"
        Me.ToolTip1.SetToolTip(Me.InstallToPB, "Install the checked files on your PlayBook")
        Me.InstallToPB.UseVisualStyleBackColor = True
        '
        'UninstallFromPB
        '
        Me.UninstallFromPB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UninstallFromPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UninstallFromPB.Location = New System.Drawing.Point(735, 222)
        Me.UninstallFromPB.Name = "UninstallFromPB"
        Me.UninstallFromPB.Size = New System.Drawing.Size(95, 30)
        Me.UninstallFromPB.TabIndex = 338
        Me.UninstallFromPB.Text = "Uninstall"
        Me.ToolTip1.SetToolTip(Me.UninstallFromPB, "Uninstall the checked .BARs from your PlayBook")
        Me.UninstallFromPB.UseVisualStyleBackColor = True
        '
        'ListPBApps
        '
        Me.ListPBApps.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListPBApps.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ListPBApps.Location = New System.Drawing.Point(420, 256)
        Me.ListPBApps.Name = "ListPBApps"
        Me.ListPBApps.Size = New System.Drawing.Size(100, 30)
        Me.ListPBApps.TabIndex = 339
        Me.ListPBApps.Text = "List Apps"
        Me.ToolTip1.SetToolTip(Me.ListPBApps, "List the apps on your PlayBook")
        Me.ListPBApps.UseVisualStyleBackColor = True
        '
        'PBDeviceInfo
        '
        Me.PBDeviceInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBDeviceInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PBDeviceInfo.Location = New System.Drawing.Point(525, 256)
        Me.PBDeviceInfo.Name = "PBDeviceInfo"
        Me.PBDeviceInfo.Size = New System.Drawing.Size(100, 30)
        Me.PBDeviceInfo.TabIndex = 340
        Me.PBDeviceInfo.Text = "Device Info"
        Me.ToolTip1.SetToolTip(Me.PBDeviceInfo, "Read your PlayBook's device info")
        Me.PBDeviceInfo.UseVisualStyleBackColor = True
        '
        'SavePBDeviceInfo
        '
        Me.SavePBDeviceInfo.Enabled = False
        Me.SavePBDeviceInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavePBDeviceInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SavePBDeviceInfo.Location = New System.Drawing.Point(630, 256)
        Me.SavePBDeviceInfo.Name = "SavePBDeviceInfo"
        Me.SavePBDeviceInfo.Size = New System.Drawing.Size(100, 30)
        Me.SavePBDeviceInfo.TabIndex = 341
        Me.SavePBDeviceInfo.Text = "Save Info"
        Me.ToolTip1.SetToolTip(Me.SavePBDeviceInfo, "Save the device info to a text file")
        Me.SavePBDeviceInfo.UseVisualStyleBackColor = True
        '
        'SaveAppRead
        '
        Me.SaveAppRead.Enabled = False
        Me.SaveAppRead.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveAppRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SaveAppRead.Location = New System.Drawing.Point(735, 256)
        Me.SaveAppRead.Name = "SaveAppRead"
        Me.SaveAppRead.Size = New System.Drawing.Size(95, 30)
        Me.SaveAppRead.TabIndex = 342
        Me.SaveAppRead.Text = "Save Apps"
        Me.ToolTip1.SetToolTip(Me.SaveAppRead, "Save the app list to a text file")
        Me.SaveAppRead.UseVisualStyleBackColor = True
        '
        'LaunchPBDrive
        '
        Me.LaunchPBDrive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaunchPBDrive.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LaunchPBDrive.Location = New System.Drawing.Point(420, 290)
        Me.LaunchPBDrive.Name = "LaunchPBDrive"
        Me.LaunchPBDrive.Size = New System.Drawing.Size(100, 30)
        Me.LaunchPBDrive.TabIndex = 343
        Me.LaunchPBDrive.Text = "Open Drive"
        Me.ToolTip1.SetToolTip(Me.LaunchPBDrive, "Open your PlayBook's drive")
        Me.LaunchPBDrive.UseVisualStyleBackColor = True
        '
        'LaunchBarPackager
        '
        Me.LaunchBarPackager.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaunchBarPackager.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LaunchBarPackager.Location = New System.Drawing.Point(525, 290)
        Me.LaunchBarPackager.Name = "LaunchBarPackager"
        Me.LaunchBarPackager.Size = New System.Drawing.Size(100, 30)
        Me.LaunchBarPackager.TabIndex = 344
        Me.LaunchBarPackager.Text = "APK Files"
        Me.ToolTip1.SetToolTip(Me.LaunchBarPackager, "Open the .APK file list")
        Me.LaunchBarPackager.UseVisualStyleBackColor = True
        '
        'LaunchOnPB
        '
        Me.LaunchOnPB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LaunchOnPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LaunchOnPB.Location = New System.Drawing.Point(630, 290)
        Me.LaunchOnPB.Name = "LaunchOnPB"
        Me.LaunchOnPB.Size = New System.Drawing.Size(100, 30)
        Me.LaunchOnPB.TabIndex = 345
        Me.LaunchOnPB.Text = "Launch"
        Me.ToolTip1.SetToolTip(Me.LaunchOnPB, "Launch an app on your PlayBook")
        Me.LaunchOnPB.UseVisualStyleBackColor = True
        '
        'LaunchBarAfterInstall
        '
        Me.LaunchBarAfterInstall.AutoSize = True
        Me.LaunchBarAfterInstall.Checked = Global.IxveRen.My.MySettings.Default.LaunchBarAfterInstall
        Me.LaunchBarAfterInstall.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "LaunchBarAfterInstall", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LaunchBarAfterInstall.Location = New System.Drawing.Point(420, 326)
        Me.LaunchBarAfterInstall.Name = "LaunchBarAfterInstall"
        Me.LaunchBarAfterInstall.Size = New System.Drawing.Size(170, 17)
        Me.LaunchBarAfterInstall.TabIndex = 346
        Me.LaunchBarAfterInstall.Text = "Launch after install"
        Me.LaunchBarAfterInstall.UseVisualStyleBackColor = True
        '
        'HideSystemApps
        '
        Me.HideSystemApps.AutoSize = True
        Me.HideSystemApps.Checked = Global.IxveRen.My.MySettings.Default.HideSystemApps
        Me.HideSystemApps.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "HideSystemApps", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.HideSystemApps.Location = New System.Drawing.Point(625, 326)
        Me.HideSystemApps.Name = "HideSystemApps"
        Me.HideSystemApps.Size = New System.Drawing.Size(150, 17)
        Me.HideSystemApps.TabIndex = 347
        Me.HideSystemApps.Text = "Hide system apps"
        Me.HideSystemApps.UseVisualStyleBackColor = True
        '
        'AutoAddBAR
        '
        Me.AutoAddBAR.AutoSize = True
        Me.AutoAddBAR.Checked = Global.IxveRen.My.MySettings.Default.AutoAddBarFiles
        Me.AutoAddBAR.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "AutoAddBarFiles", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoAddBAR.Location = New System.Drawing.Point(420, 349)
        Me.AutoAddBAR.Name = "AutoAddBAR"
        Me.AutoAddBAR.Size = New System.Drawing.Size(190, 17)
        Me.AutoAddBAR.TabIndex = 348
        Me.AutoAddBAR.Text = "Auto add .BARs from folder"
        Me.AutoAddBAR.UseVisualStyleBackColor = True
        '
        'InstallFileOnDrag
        '
        Me.InstallFileOnDrag.AutoSize = True
        Me.InstallFileOnDrag.Checked = Global.IxveRen.My.MySettings.Default.InstallBarOnDrag
        Me.InstallFileOnDrag.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "InstallBarOnDrag", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.InstallFileOnDrag.Location = New System.Drawing.Point(625, 349)
        Me.InstallFileOnDrag.Name = "InstallFileOnDrag"
        Me.InstallFileOnDrag.Size = New System.Drawing.Size(150, 17)
        Me.InstallFileOnDrag.TabIndex = 349
        Me.InstallFileOnDrag.Text = "Install on drag/drop"
        Me.InstallFileOnDrag.UseVisualStyleBackColor = True
        '
        'DisplayEventLog
        '
        Me.DisplayEventLog.AutoSize = True
        Me.DisplayEventLog.Location = New System.Drawing.Point(420, 372)
        Me.DisplayEventLog.Name = "DisplayEventLog"
        Me.DisplayEventLog.Size = New System.Drawing.Size(150, 17)
        Me.DisplayEventLog.TabIndex = 350
        Me.DisplayEventLog.Text = "Display event log"
        Me.DisplayEventLog.UseVisualStyleBackColor = True
        '
        'PlayBookWarning
        '
        Me.PlayBookWarning.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.PlayBookWarning.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PlayBookWarning.ForeColor = System.Drawing.Color.Red
        Me.PlayBookWarning.Multiline = True
        Me.PlayBookWarning.ReadOnly = True
        Me.PlayBookWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayBookWarning.Location = New System.Drawing.Point(420, 398)
        Me.PlayBookWarning.Name = "PlayBookWarning"
        Me.PlayBookWarning.Size = New System.Drawing.Size(410, 34)
        Me.PlayBookWarning.TabIndex = 351
        Me.PlayBookWarning.Text = "Your PlayBook must be in Development Mode. Click here for help."
        '
        'txtResults
        '
        Me.txtResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResults.Location = New System.Drawing.Point(420, 436)
        Me.txtResults.Name = "txtResults"
        Me.txtResults.ReadOnly = True
        Me.txtResults.Size = New System.Drawing.Size(410, 60)
        Me.txtResults.TabIndex = 352
        Me.txtResults.Text = ""
        '
        'PlayBookProgressBar
        '
        Me.PlayBookProgressBar.Location = New System.Drawing.Point(8, 502)
        Me.PlayBookProgressBar.MarqueeAnimationSpeed = 0
        Me.PlayBookProgressBar.Name = "PlayBookProgressBar"
        Me.PlayBookProgressBar.Size = New System.Drawing.Size(780, 20)
        Me.PlayBookProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.PlayBookProgressBar.TabIndex = 353
        '
        'PlayBookHelp
        '
        Me.PlayBookHelp.AutoSize = True
        Me.PlayBookHelp.Location = New System.Drawing.Point(797, 519)
        Me.PlayBookHelp.Name = "PlayBookHelp"
        Me.PlayBookHelp.Size = New System.Drawing.Size(28, 13)
        Me.PlayBookHelp.TabIndex = 354
        Me.PlayBookHelp.TabStop = True
        Me.PlayBookHelp.Text = "Help"
        '
        'OtherTab
        '
        Me.OtherTab.BackColor = System.Drawing.SystemColors.Control
        Me.OtherTab.Controls.Add(Me.LaunchAppsBox)
        Me.OtherTab.Controls.Add(Me.LatestTweetsBox)
        Me.OtherTab.Controls.Add(Me.URLShortenBox)
        Me.OtherTab.Controls.Add(Me.OtherHelp)
        Me.OtherTab.Location = New System.Drawing.Point(4, 22)
        Me.OtherTab.Name = "OtherTab"
        Me.OtherTab.Padding = New System.Windows.Forms.Padding(3)
        Me.OtherTab.Size = New System.Drawing.Size(838, 534)
        Me.OtherTab.TabIndex = 8
        Me.OtherTab.Text = "Other"
        Me.ToolTip1.SetToolTip(Me.OtherTab, "Tweets, links and BlackBerry programs")
        '
        'LaunchAppsBox
        '
        Me.LaunchAppsBox.Controls.Add(Me.FindLatestHybrid)
        Me.LaunchAppsBox.Controls.Add(Me.Loader)
        Me.LaunchAppsBox.Controls.Add(Me.BBMCP)
        Me.LaunchAppsBox.Controls.Add(Me.BBSAK)
        Me.LaunchAppsBox.Controls.Add(Me.BBDM)
        Me.LaunchAppsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LaunchAppsBox.Location = New System.Drawing.Point(8, 6)
        Me.LaunchAppsBox.Name = "LaunchAppsBox"
        Me.LaunchAppsBox.Size = New System.Drawing.Size(820, 60)
        Me.LaunchAppsBox.TabIndex = 355
        Me.LaunchAppsBox.TabStop = False
        Me.LaunchAppsBox.Text = "Launch:"
        '
        'BBDM
        '
        Me.BBDM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BBDM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BBDM.Location = New System.Drawing.Point(6, 21)
        Me.BBDM.Name = "BBDM"
        Me.BBDM.Size = New System.Drawing.Size(155, 30)
        Me.BBDM.TabIndex = 356
        Me.BBDM.Text = "Desktop Manager"
        Me.ToolTip1.SetToolTip(Me.BBDM, "Launch BlackBerry Desktop Manager")
        Me.BBDM.UseVisualStyleBackColor = True
        '
        'BBSAK
        '
        Me.BBSAK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BBSAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BBSAK.Location = New System.Drawing.Point(166, 21)
        Me.BBSAK.Name = "BBSAK"
        Me.BBSAK.Size = New System.Drawing.Size(155, 30)
        Me.BBSAK.TabIndex = 357
        Me.BBSAK.Text = "BBSAK"
        Me.ToolTip1.SetToolTip(Me.BBSAK, "Launch BBSAK")
        Me.BBSAK.UseVisualStyleBackColor = True
        '
        'BBMCP
        '
        Me.BBMCP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BBMCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BBMCP.Location = New System.Drawing.Point(326, 21)
        Me.BBMCP.Name = "BBMCP"
        Me.BBMCP.Size = New System.Drawing.Size(155, 30)
        Me.BBMCP.TabIndex = 358
        Me.BBMCP.Text = "BBMCP"
        Me.ToolTip1.SetToolTip(Me.BBMCP, "Launch BBMCP")
        Me.BBMCP.UseVisualStyleBackColor = True
        '
        'Loader
        '
        Me.Loader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Loader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Loader.Location = New System.Drawing.Point(486, 21)
        Me.Loader.Name = "Loader"
        Me.Loader.Size = New System.Drawing.Size(155, 30)
        Me.Loader.TabIndex = 359
        Me.Loader.Text = "App Loader"
        Me.ToolTip1.SetToolTip(Me.Loader, "Launch the Application Loader")
        Me.Loader.UseVisualStyleBackColor = True
        '
        'FindLatestHybrid
        '
        Me.FindLatestHybrid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FindLatestHybrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FindLatestHybrid.Location = New System.Drawing.Point(646, 21)
        Me.FindLatestHybrid.Name = "FindLatestHybrid"
        Me.FindLatestHybrid.Size = New System.Drawing.Size(165, 30)
        Me.FindLatestHybrid.TabIndex = 360
        Me.FindLatestHybrid.Text = "Latest Hybrid"
        Me.ToolTip1.SetToolTip(Me.FindLatestHybrid, "Find the latest hybrid for your device")
        Me.FindLatestHybrid.UseVisualStyleBackColor = True
        '
        'LatestTweetsBox
        '
        Me.LatestTweetsBox.Controls.Add(Me.TweetBox)
        Me.LatestTweetsBox.Controls.Add(Me.ShowTweets)
        Me.LatestTweetsBox.Controls.Add(Me.OtherUser)
        Me.LatestTweetsBox.Controls.Add(Me.bbhplustwitter)
        Me.LatestTweetsBox.Controls.Add(Me.BBTweaks)
        Me.LatestTweetsBox.Controls.Add(Me.BerryReview)
        Me.LatestTweetsBox.Controls.Add(Me.Crackberry)
        Me.LatestTweetsBox.Controls.Add(Me.Driphter_Com)
        Me.LatestTweetsBox.Controls.Add(Me.mattyg)
        Me.LatestTweetsBox.Controls.Add(Me.n4_bb)
        Me.LatestTweetsBox.Controls.Add(Me.OpenSourceBB)
        Me.LatestTweetsBox.Controls.Add(Me.theiexplorers)
        Me.LatestTweetsBox.Controls.Add(Me.sellevik)
        Me.LatestTweetsBox.Controls.Add(Me.oblevio)
        Me.LatestTweetsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LatestTweetsBox.Location = New System.Drawing.Point(8, 72)
        Me.LatestTweetsBox.Name = "LatestTweetsBox"
        Me.LatestTweetsBox.Size = New System.Drawing.Size(820, 330)
        Me.LatestTweetsBox.TabIndex = 361
        Me.LatestTweetsBox.TabStop = False
        Me.LatestTweetsBox.Text = "Latest Tweets:"
        '
        'bbhplustwitter
        '
        Me.bbhplustwitter.AutoSize = True
        Me.bbhplustwitter.Location = New System.Drawing.Point(6, 19)
        Me.bbhplustwitter.Name = "bbhplustwitter"
        Me.bbhplustwitter.Size = New System.Drawing.Size(125, 17)
        Me.bbhplustwitter.TabIndex = 362
        Me.bbhplustwitter.Text = "@DORNEZAPlus"
        Me.bbhplustwitter.UseVisualStyleBackColor = True
        Me.bbhplustwitter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BBTweaks
        '
        Me.BBTweaks.AutoSize = True
        Me.BBTweaks.Location = New System.Drawing.Point(140, 19)
        Me.BBTweaks.Name = "BBTweaks"
        Me.BBTweaks.Size = New System.Drawing.Size(125, 17)
        Me.BBTweaks.TabIndex = 363
        Me.BBTweaks.Text = "@BBTweaks"
        Me.BBTweaks.UseVisualStyleBackColor = True
        Me.BBTweaks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BerryReview
        '
        Me.BerryReview.AutoSize = True
        Me.BerryReview.Location = New System.Drawing.Point(274, 19)
        Me.BerryReview.Name = "BerryReview"
        Me.BerryReview.Size = New System.Drawing.Size(125, 17)
        Me.BerryReview.TabIndex = 364
        Me.BerryReview.Text = "@BerryReview"
        Me.BerryReview.UseVisualStyleBackColor = True
        Me.BerryReview.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Crackberry
        '
        Me.Crackberry.AutoSize = True
        Me.Crackberry.Location = New System.Drawing.Point(408, 19)
        Me.Crackberry.Name = "Crackberry"
        Me.Crackberry.Size = New System.Drawing.Size(125, 17)
        Me.Crackberry.TabIndex = 365
        Me.Crackberry.Text = "@CrackBerry"
        Me.Crackberry.UseVisualStyleBackColor = True
        Me.Crackberry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Driphter_Com
        '
        Me.Driphter_Com.AutoSize = True
        Me.Driphter_Com.Location = New System.Drawing.Point(542, 19)
        Me.Driphter_Com.Name = "Driphter_Com"
        Me.Driphter_Com.Size = New System.Drawing.Size(125, 17)
        Me.Driphter_Com.TabIndex = 366
        Me.Driphter_Com.Text = "@Driphter_Com"
        Me.Driphter_Com.UseVisualStyleBackColor = True
        Me.Driphter_Com.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'mattyg
        '
        Me.mattyg.AutoSize = True
        Me.mattyg.Location = New System.Drawing.Point(676, 19)
        Me.mattyg.Name = "mattyg"
        Me.mattyg.Size = New System.Drawing.Size(125, 17)
        Me.mattyg.TabIndex = 367
        Me.mattyg.Text = "@ExampleFan"
        Me.mattyg.UseVisualStyleBackColor = True
        Me.mattyg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'n4_bb
        '
        Me.n4_bb.AutoSize = True
        Me.n4_bb.Location = New System.Drawing.Point(6, 42)
        Me.n4_bb.Name = "n4_bb"
        Me.n4_bb.Size = New System.Drawing.Size(125, 17)
        Me.n4_bb.TabIndex = 368
        Me.n4_bb.Text = "@ExampleModder"
        Me.n4_bb.UseVisualStyleBackColor = True
        Me.n4_bb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'OpenSourceBB
        '
        Me.OpenSourceBB.AutoSize = True
        Me.OpenSourceBB.Location = New System.Drawing.Point(140, 42)
        Me.OpenSourceBB.Name = "OpenSourceBB"
        Me.OpenSourceBB.Size = New System.Drawing.Size(125, 17)
        Me.OpenSourceBB.TabIndex = 369
        Me.OpenSourceBB.Text = "@OpenSourceBB"
        Me.OpenSourceBB.UseVisualStyleBackColor = True
        Me.OpenSourceBB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'theiexplorers
        '
        Me.theiexplorers.AutoSize = True
        Me.theiexplorers.Location = New System.Drawing.Point(274, 42)
        Me.theiexplorers.Name = "theiexplorers"
        Me.theiexplorers.Size = New System.Drawing.Size(125, 17)
        Me.theiexplorers.TabIndex = 370
        Me.theiexplorers.Text = "@theiexplorers"
        Me.theiexplorers.UseVisualStyleBackColor = True
        Me.theiexplorers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'sellevik
        '
        Me.sellevik.AutoSize = True
        Me.sellevik.Location = New System.Drawing.Point(408, 42)
        Me.sellevik.Name = "sellevik"
        Me.sellevik.Size = New System.Drawing.Size(125, 17)
        Me.sellevik.TabIndex = 371
        Me.sellevik.Text = "@sellevik"
        Me.sellevik.UseVisualStyleBackColor = True
        Me.sellevik.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'oblevio
        '
        Me.oblevio.AutoSize = True
        Me.oblevio.Location = New System.Drawing.Point(542, 42)
        Me.oblevio.Name = "oblevio"
        Me.oblevio.Size = New System.Drawing.Size(125, 17)
        Me.oblevio.TabIndex = 372
        Me.oblevio.Text = "@oblevio"
        Me.oblevio.UseVisualStyleBackColor = True
        Me.oblevio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'OtherUser
        '
        Me.OtherUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherUser.Location = New System.Drawing.Point(6, 68)
        Me.OtherUser.Name = "OtherUser"
        Me.OtherUser.Size = New System.Drawing.Size(150, 20)
        Me.OtherUser.TabIndex = 373
        Me.OtherUser.Text = "Other User..."
        '
        'ShowTweets
        '
        Me.ShowTweets.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShowTweets.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ShowTweets.Location = New System.Drawing.Point(162, 65)
        Me.ShowTweets.Name = "ShowTweets"
        Me.ShowTweets.Size = New System.Drawing.Size(150, 26)
        Me.ShowTweets.TabIndex = 374
        Me.ShowTweets.Text = "Show Tweets"
        Me.ToolTip1.SetToolTip(Me.ShowTweets, "Show the latest tweets")
        Me.ShowTweets.UseVisualStyleBackColor = True
        '
        'TweetBox
        '
        Me.TweetBox.DetectUrls = True
        Me.TweetBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TweetBox.Location = New System.Drawing.Point(6, 96)
        Me.TweetBox.Name = "TweetBox"
        Me.TweetBox.ReadOnly = True
        Me.TweetBox.Size = New System.Drawing.Size(808, 226)
        Me.TweetBox.TabIndex = 375
        Me.TweetBox.Text = ""
        '
        'URLShortenBox
        '
        Me.URLShortenBox.Controls.Add(Me.AutoTweetLink)
        Me.URLShortenBox.Controls.Add(Me.TweetLink)
        Me.URLShortenBox.Controls.Add(Me.ShrunkUrl)
        Me.URLShortenBox.Controls.Add(Me.Autocopy)
        Me.URLShortenBox.Controls.Add(Me.UrlShrinkText)
        Me.URLShortenBox.Controls.Add(Me.CustomURL)
        Me.URLShortenBox.Controls.Add(Me.ShrinkLink)
        Me.URLShortenBox.Controls.Add(Me.Shortener)
        Me.URLShortenBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.URLShortenBox.Location = New System.Drawing.Point(8, 408)
        Me.URLShortenBox.Name = "URLShortenBox"
        Me.URLShortenBox.Size = New System.Drawing.Size(620, 100)
        Me.URLShortenBox.TabIndex = 376
        Me.URLShortenBox.TabStop = False
        Me.URLShortenBox.Text = "Shorten a Link:"
        '
        'OtherHelp
        '
        Me.OtherHelp.AutoSize = True
        Me.OtherHelp.Location = New System.Drawing.Point(797, 519)
        Me.OtherHelp.Name = "OtherHelp"
        Me.OtherHelp.Size = New System.Drawing.Size(28, 13)
        Me.OtherHelp.TabIndex = 377
        Me.OtherHelp.TabStop = True
        Me.OtherHelp.Text = "Help"
        '
        'FindLatestOS
        '
        Me.FindLatestOS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FindLatestOS.Location = New System.Drawing.Point(760, 29)
        Me.FindLatestOS.Name = "FindLatestOS"
        Me.FindLatestOS.Size = New System.Drawing.Size(70, 23)
        Me.FindLatestOS.TabIndex = 190
        Me.FindLatestOS.Text = "Latest OS"
        Me.ToolTip1.SetToolTip(Me.FindLatestOS, "Find the latest OS for your device")
        Me.FindLatestOS.UseVisualStyleBackColor = True
        Me.Controls.Add(Me.FindLatestOS)
        '
        'AutoTweetLink
        '
        Me.AutoTweetLink.AutoSize = True
        Me.AutoTweetLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AutoTweetLink.Location = New System.Drawing.Point(6, 76)
    End Sub


End Class
