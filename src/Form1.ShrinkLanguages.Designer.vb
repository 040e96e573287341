Imports Microsoft.Win32.RegistryKey
Imports System.Media
Imports System
Imports Microsoft.Win32
Imports System.EventArgs
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports System.Drawing.Text
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.Devices
Imports System.Security.Cryptography

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Me.VcastMusic.TabIndex = 184
        Me.VcastMusic.Text = "VCAST Music"
        Me.ToolTip1.SetToolTip(Me.VcastMusic, "VCAST Music")
        Me.VcastMusic.UseVisualStyleBackColor = True
        '
        'CityID
        '
        Me.CityID.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CityID.AutoSize = True
        Me.CityID.Checked = My.MySettings.Default.CityID
        Me.CityID.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CityID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CityID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityID.Location = New System.Drawing.Point(6, 136)
        Me.CityID.Name = "CityID"
        Me.CityID.Size = New System.Drawing.Size(54, 17)
        Me.CityID.TabIndex = 183
        Me.CityID.Text = "CityID"
        Me.ToolTip1.SetToolTip(Me.CityID, "CityID - Provides the City and State of incoming calls")
        Me.CityID.UseVisualStyleBackColor = True
        '
        'VVM
        '
        Me.VVM.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.VVM.AutoSize = True
        Me.VVM.Checked = My.MySettings.Default.VVM
        Me.VVM.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VVM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VVM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VVM.Location = New System.Drawing.Point(124, 306)
        Me.VVM.Name = "VVM"
        Me.VVM.Size = New System.Drawing.Size(106, 17)
        Me.VVM.TabIndex = 68
        Me.VVM.Text = "Visual Voice Mail"
        Me.ToolTip1.SetToolTip(Me.VVM, "Visual Voice Mail allows you to view your voice mail on your BlackBerry device in" & _
                " a message list.")
        Me.VVM.UseVisualStyleBackColor = True
        '
        'SMime
        '
        Me.SMime.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.SMime.AutoSize = True
        Me.SMime.Checked = My.MySettings.Default.SMIME
        Me.SMime.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SMIME", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SMime.Location = New System.Drawing.Point(124, 136)
        Me.SMime.Name = "SMime"
        Me.SMime.Size = New System.Drawing.Size(106, 17)
        Me.SMime.TabIndex = 62
        Me.SMime.Text = "S/MIME Support"
        Me.ToolTip1.SetToolTip(Me.SMime, "S/MIME Support")
        Me.SMime.UseVisualStyleBackColor = True
        '
        'Vcast
        '
        Me.Vcast.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Vcast.AutoSize = True
        Me.Vcast.Checked = My.MySettings.Default.VCRhap
        Me.Vcast.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VCRhap", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Vcast.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vcast.Location = New System.Drawing.Point(124, 255)
        Me.Vcast.Name = "Vcast"
        Me.Vcast.Size = New System.Drawing.Size(112, 17)
        Me.Vcast.TabIndex = 57
        Me.Vcast.Text = "VCAST Rhapsody"
        Me.ToolTip1.SetToolTip(Me.Vcast, "VCAST Rhapsody")
        Me.Vcast.UseVisualStyleBackColor = True
        '
        'ShrinkEventLog
        '
        Me.ShrinkEventLog.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.ShrinkEventLog.AutoSize = True
        Me.ShrinkEventLog.Checked = My.MySettings.Default.EventLogViewer
        Me.ShrinkEventLog.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "EventLogViewer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShrinkEventLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShrinkEventLog.Location = New System.Drawing.Point(6, 255)
        Me.ShrinkEventLog.Name = "ShrinkEventLog"
        Me.ShrinkEventLog.Size = New System.Drawing.Size(110, 17)
        Me.ShrinkEventLog.TabIndex = 56
        Me.ShrinkEventLog.Text = "Event Log Viewer"
        Me.ToolTip1.SetToolTip(Me.ShrinkEventLog, "Event Log Viewer")
        Me.ShrinkEventLog.UseVisualStyleBackColor = True
        '
        'VZNav
        '
        Me.VZNav.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.VZNav.AutoSize = True
        Me.VZNav.Checked = My.MySettings.Default.VZNav
        Me.VZNav.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VZNav", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VZNav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZNav.Location = New System.Drawing.Point(124, 374)
        Me.VZNav.Name = "VZNav"
        Me.VZNav.Size = New System.Drawing.Size(86, 17)
        Me.VZNav.TabIndex = 38
        Me.VZNav.Text = "VZNavigator"
        Me.ToolTip1.SetToolTip(Me.VZNav, "VZNavigator - Navigate the world around you.")
        Me.VZNav.UseVisualStyleBackColor = True
        '
        'VNR
        '
        Me.VNR.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.VNR.AutoSize = True
        Me.VNR.Checked = My.MySettings.Default.VNR
        Me.VNR.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VNR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VNR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VNR.Location = New System.Drawing.Point(124, 357)
        Me.VNR.Name = "VNR"
        Me.VNR.Size = New System.Drawing.Size(131, 17)
        Me.VNR.TabIndex = 36
        Me.VNR.Text = "Voice Notes Recorder"
        Me.ToolTip1.SetToolTip(Me.VNR, "Voice Notes Recorder")
        Me.VNR.UseVisualStyleBackColor = True
        '
        'VAD
        '
        Me.VAD.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.VAD.AutoSize = True
        Me.VAD.Checked = My.MySettings.Default.VAD
        Me.VAD.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VAD", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VAD.Location = New System.Drawing.Point(124, 340)
        Me.VAD.Name = "VAD"
        Me.VAD.Size = New System.Drawing.Size(136, 17)
        Me.VAD.TabIndex = 35
        Me.VAD.Text = "Voice Activated Dialing"
        Me.ToolTip1.SetToolTip(Me.VAD, "Voice Activated Dialing")
        Me.VAD.UseVisualStyleBackColor = True
        '
        'Vodafone
        '
        Me.Vodafone.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Vodafone.AutoSize = True
        Me.Vodafone.Checked = My.MySettings.Default.VodaMusic
        Me.Vodafone.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VodaMusic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Vodafone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vodafone.Location = New System.Drawing.Point(124, 323)
        Me.Vodafone.Name = "Vodafone"
        Me.Vodafone.Size = New System.Drawing.Size(125, 17)
        Me.Vodafone.TabIndex = 34
        Me.Vodafone.Text = "Vodafone Music App"
        Me.ToolTip1.SetToolTip(Me.Vodafone, "Vodafone Music App")
        Me.Vodafone.UseVisualStyleBackColor = True
        '
        'TTY
        '
        Me.TTY.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.TTY.AutoSize = True
        Me.TTY.Checked = My.MySettings.Default.TTY
        Me.TTY.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TTY", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TTY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTY.Location = New System.Drawing.Point(124, 221)
        Me.TTY.Name = "TTY"
        Me.TTY.Size = New System.Drawing.Size(136, 17)
        Me.TTY.TabIndex = 40
        Me.TTY.Text = "TTY (Hearing-Impaired)"
        Me.ToolTip1.SetToolTip(Me.TTY, "TTY (Hearing-Impaired)")
        Me.TTY.UseVisualStyleBackColor = True
        '
        'SetupWiz
        '
        Me.SetupWiz.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.SetupWiz.AutoSize = True
        Me.SetupWiz.Checked = My.MySettings.Default.SetupWiz
        Me.SetupWiz.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "SetupWiz", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SetupWiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupWiz.Location = New System.Drawing.Point(124, 85)
        Me.SetupWiz.Name = "SetupWiz"
        Me.SetupWiz.Size = New System.Drawing.Size(90, 17)
        Me.SetupWiz.TabIndex = 29
        Me.SetupWiz.Text = "Setup Wizard"
        Me.ToolTip1.SetToolTip(Me.SetupWiz, "Setup Wizard")
        Me.SetupWiz.UseVisualStyleBackColor = True
        '
        'HelpFiles
        '
        Me.HelpFiles.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.HelpFiles.AutoSize = True
        Me.HelpFiles.Checked = My.MySettings.Default.HelpFiles
        Me.HelpFiles.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "HelpFiles", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.HelpFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpFiles.Location = New System.Drawing.Point(6, 289)
        Me.HelpFiles.Name = "HelpFiles"
        Me.HelpFiles.Size = New System.Drawing.Size(72, 17)
        Me.HelpFiles.TabIndex = 26
        Me.HelpFiles.Text = "Help Files"
        Me.ToolTip1.SetToolTip(Me.HelpFiles, "Help Files")
        Me.HelpFiles.UseVisualStyleBackColor = True
        '
        'AppCenter
        '
        Me.AppCenter.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.AppCenter.AutoSize = True
        Me.AppCenter.Checked = My.MySettings.Default.AppCtr
        Me.AppCenter.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AppCtr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AppCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppCenter.Location = New System.Drawing.Point(6, 51)
        Me.AppCenter.Name = "AppCenter"
        Me.AppCenter.Size = New System.Drawing.Size(112, 17)
        Me.AppCenter.TabIndex = 33
        Me.AppCenter.Text = "Application Center"
        Me.ToolTip1.SetToolTip(Me.AppCenter, "Application Center")
        Me.AppCenter.UseVisualStyleBackColor = True
        '
        'PassApps
        '
        Me.PassApps.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.PassApps.AutoSize = True
        Me.PassApps.Checked = My.MySettings.Default.PassKW
        Me.PassApps.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PassKW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PassApps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassApps.Location = New System.Drawing.Point(124, 51)
        Me.PassApps.Name = "PassApps"
        Me.PassApps.Size = New System.Drawing.Size(147, 17)
        Me.PassApps.TabIndex = 28
        Me.PassApps.Text = "Password Keeper/Wizard"
        Me.ToolTip1.SetToolTip(Me.PassApps, "Password Keeper/Wizard")
        Me.PassApps.UseVisualStyleBackColor = True
        '
        'WordToGo
        '
        Me.WordToGo.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.WordToGo.AutoSize = True
        Me.WordToGo.Checked = My.MySettings.Default.Word2Go
        Me.WordToGo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Word2Go", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WordToGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordToGo.Location = New System.Drawing.Point(27, 221)
        Me.WordToGo.Name = "WordToGo"
        Me.WordToGo.Size = New System.Drawing.Size(79, 17)
        Me.WordToGo.TabIndex = 23
        Me.WordToGo.Text = "WordToGo"
        Me.ToolTip1.SetToolTip(Me.WordToGo, "WordToGo")
        Me.WordToGo.UseVisualStyleBackColor = True
        '
        'RemoveDocsToGo
        '
        Me.RemoveDocsToGo.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.RemoveDocsToGo.AutoSize = True
        Me.RemoveDocsToGo.Checked = My.MySettings.Default.Docs2Go
        Me.RemoveDocsToGo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Docs2Go", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemoveDocsToGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveDocsToGo.Location = New System.Drawing.Point(6, 153)
        Me.RemoveDocsToGo.Name = "RemoveDocsToGo"
        Me.RemoveDocsToGo.Size = New System.Drawing.Size(86, 17)
        Me.RemoveDocsToGo.TabIndex = 20
        Me.RemoveDocsToGo.Text = "DocsToGo"
        Me.ToolTip1.SetToolTip(Me.RemoveDocsToGo, "Documents To Go - View and edit native Microsoft Office files and attachments")
        Me.RemoveDocsToGo.UseVisualStyleBackColor = True
        '
        'SheetToGo
        '
        Me.SheetToGo.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.SheetToGo.AutoSize = True
        Me.SheetToGo.Checked = My.MySettings.Default.Sheet2Go
        Me.SheetToGo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Sheet2Go", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SheetToGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SheetToGo.Location = New System.Drawing.Point(27, 187)
        Me.SheetToGo.Name = "SheetToGo"
        Me.SheetToGo.Size = New System.Drawing.Size(81, 17)
        Me.SheetToGo.TabIndex = 21
        Me.SheetToGo.Text = "SheetToGo"
        Me.ToolTip1.SetToolTip(Me.SheetToGo, "SheetToGo")
        Me.SheetToGo.UseVisualStyleBackColor = True
        '
        'SlideshowsToGo
        '
        Me.SlideshowsToGo.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.SlideshowsToGo.AutoSize = True
        Me.SlideshowsToGo.Checked = My.MySettings.Default.Slide2Go
        Me.SlideshowsToGo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Slide2Go", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SlideshowsToGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SlideshowsToGo.Location = New System.Drawing.Point(27, 204)
        Me.SlideshowsToGo.Name = "SlideshowsToGo"
        Me.SlideshowsToGo.Size = New System.Drawing.Size(101, 17)
        Me.SlideshowsToGo.TabIndex = 22
        Me.SlideshowsToGo.Text = "SlideshowToGo"
        Me.ToolTip1.SetToolTip(Me.SlideshowsToGo, "SlideshowToGo")
        Me.SlideshowsToGo.UseVisualStyleBackColor = True
        '
        'IMGroupBox
        '
        Me.IMGroupBox.Controls.Add(Me.Feeds)
        Me.IMGroupBox.Controls.Add(Me.MySpace)
        Me.IMGroupBox.Controls.Add(Me.Fetion)
        Me.IMGroupBox.Controls.Add(Me.Twitter)
        Me.IMGroupBox.Controls.Add(Me.Gmail)
        Me.IMGroupBox.Controls.Add(Me.RemoveIM)
        Me.IMGroupBox.Controls.Add(Me.BBM)
        Me.IMGroupBox.Controls.Add(Me.Yahoo)
        Me.IMGroupBox.Controls.Add(Me.Flickr)
        Me.IMGroupBox.Controls.Add(Me.Google)
        Me.IMGroupBox.Controls.Add(Me.Facebook)
        Me.IMGroupBox.Controls.Add(Me.MSN)
        Me.IMGroupBox.Controls.Add(Me.ICQ)
        Me.IMGroupBox.Controls.Add(Me.AIM)
        Me.IMGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.IMGroupBox.Location = New System.Drawing.Point(315, 246)
        Me.IMGroupBox.Name = "IMGroupBox"
        Me.IMGroupBox.Size = New System.Drawing.Size(248, 141)
        Me.IMGroupBox.TabIndex = 196
        Me.IMGroupBox.TabStop = False
        Me.IMGroupBox.Text = "IM/Social Apps:"
        '
        'Feeds
        '
        Me.Feeds.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Feeds.AutoSize = True
        Me.Feeds.Checked = My.MySettings.Default.Feeds
        Me.Feeds.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Feeds", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Feeds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Feeds.Location = New System.Drawing.Point(108, 85)
        Me.Feeds.Name = "Feeds"
        Me.Feeds.Size = New System.Drawing.Size(87, 17)
        Me.Feeds.TabIndex = 21
        Me.Feeds.Text = "Social Feeds"
        Me.ToolTip1.SetToolTip(Me.Feeds, "Social Feeds - Stay up-to-date with Social Feeds, a unified application for your " & _
                "social networking, instant messaging and RSS feeds.")
        Me.Feeds.UseVisualStyleBackColor = True
        '
        'MySpace
        '
        Me.MySpace.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MySpace.AutoSize = True
        Me.MySpace.Checked = My.MySettings.Default.MySpace
        Me.MySpace.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MySpace", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MySpace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MySpace.Location = New System.Drawing.Point(108, 68)
        Me.MySpace.Name = "MySpace"
        Me.MySpace.Size = New System.Drawing.Size(71, 17)
        Me.MySpace.TabIndex = 20
        Me.MySpace.Text = "MySpace"
        Me.ToolTip1.SetToolTip(Me.MySpace, "MySpace")
        Me.MySpace.UseVisualStyleBackColor = True
        '
        'Fetion
        '
        Me.Fetion.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Fetion.AutoSize = True
        Me.Fetion.Checked = My.MySettings.Default.Fetion
        Me.Fetion.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Fetion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Fetion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fetion.Location = New System.Drawing.Point(6, 85)
        Me.Fetion.Name = "Fetion"
        Me.Fetion.Size = New System.Drawing.Size(55, 17)
        Me.Fetion.TabIndex = 19
        Me.Fetion.Text = "Fetion"
        Me.ToolTip1.SetToolTip(Me.Fetion, "Fetion by JBenchmark")
        Me.Fetion.UseVisualStyleBackColor = True
        '
        'Twitter
        '
        Me.Twitter.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Twitter.AutoSize = True
        Me.Twitter.Checked = My.MySettings.Default.Twitter
        Me.Twitter.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Twitter", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Twitter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Twitter.Location = New System.Drawing.Point(108, 102)
        Me.Twitter.Name = "Twitter"
        Me.Twitter.Size = New System.Drawing.Size(58, 17)
        Me.Twitter.TabIndex = 18
        Me.Twitter.Text = "Twitter"
        Me.ToolTip1.SetToolTip(Me.Twitter, "Twitter(R) for BlackBerry(R) smartphones helps you stay in touch anywhere, anytim" & _
                "e. You can post a tweet, follow other Twitter users, search, upload photos and m" & _
                "ore.")
        Me.Twitter.UseVisualStyleBackColor = True
        '
        'Gmail
        '
        Me.Gmail.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Gmail.AutoSize = True
        Me.Gmail.Checked = My.MySettings.Default.Gmail
        Me.Gmail.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Gmail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Gmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gmail.Location = New System.Drawing.Point(6, 119)
        Me.Gmail.Name = "Gmail"
        Me.Gmail.Size = New System.Drawing.Size(53, 17)
        Me.Gmail.TabIndex = 17
        Me.Gmail.Text = "GMail"
        Me.ToolTip1.SetToolTip(Me.Gmail, "GMail")
        Me.Gmail.UseVisualStyleBackColor = True
        '
        'RemoveIM
        '
        Me.RemoveIM.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.RemoveIM.AutoSize = True
        Me.RemoveIM.Checked = My.MySettings.Default.RemoveIMS
        Me.RemoveIM.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoveIMS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemoveIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveIM.Location = New System.Drawing.Point(6, 17)
        Me.RemoveIM.Name = "RemoveIM"
        Me.RemoveIM.Size = New System.Drawing.Size(79, 17)
        Me.RemoveIM.TabIndex = 16
        Me.RemoveIM.Text = "Shrink all"
        Me.ToolTip1.SetToolTip(Me.RemoveIM, "Shrink all IM/Social Apps")
        Me.RemoveIM.UseVisualStyleBackColor = True
        '
        'BBM
        '
        Me.BBM.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.BBM.AutoSize = True
        Me.BBM.Checked = My.MySettings.Default.BBM
        Me.BBM.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BBM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BBM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBM.Location = New System.Drawing.Point(6, 51)
        Me.BBM.Name = "BBM"
        Me.BBM.Size = New System.Drawing.Size(95, 17)
        Me.BBM.TabIndex = 15
        Me.BBM.Text = "BB Messenger"
        Me.ToolTip1.SetToolTip(Me.BBM, "BlackBerry Messenger")
        Me.BBM.UseVisualStyleBackColor = True
        '
        'Yahoo
        '
        Me.Yahoo.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Yahoo.AutoSize = True
        Me.Yahoo.Checked = My.MySettings.Default.Yahoo
        Me.Yahoo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Yahoo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Yahoo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yahoo.Location = New System.Drawing.Point(108, 119)
        Me.Yahoo.Name = "Yahoo"
        Me.Yahoo.Size = New System.Drawing.Size(115, 17)
        Me.Yahoo.TabIndex = 12
        Me.Yahoo.Text = "Yahoo! Messenger"
        Me.ToolTip1.SetToolTip(Me.Yahoo, "Yahoo Messenger")
        Me.Yahoo.UseVisualStyleBackColor = True
        '
        'Flickr
        '
        Me.Flickr.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Flickr.AutoSize = True
        Me.Flickr.Checked = My.MySettings.Default.Flickr
        Me.Flickr.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Flickr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Flickr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flickr.Location = New System.Drawing.Point(6, 102)
        Me.Flickr.Name = "Flickr"
        Me.Flickr.Size = New System.Drawing.Size(51, 17)
        Me.Flickr.TabIndex = 14
        Me.Flickr.Text = "Flickr"
        Me.ToolTip1.SetToolTip(Me.Flickr, "Flickr")
        Me.Flickr.UseVisualStyleBackColor = True
        '
        'Google
        '
        Me.Google.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Google.AutoSize = True
        Me.Google.Checked = My.MySettings.Default.GTalk
        Me.Google.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "GTalk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Google.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Google.Location = New System.Drawing.Point(108, 17)
        Me.Google.Name = "Google"
        Me.Google.Size = New System.Drawing.Size(84, 17)
        Me.Google.TabIndex = 9
        Me.Google.Text = "Google Talk"
        Me.ToolTip1.SetToolTip(Me.Google, "Google Talk")
        Me.Google.UseVisualStyleBackColor = True
        '
        'Facebook
        '
        Me.Facebook.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Facebook.AutoSize = True
        Me.Facebook.Checked = My.MySettings.Default.Facebook
        Me.Facebook.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Facebook", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Facebook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Facebook.Location = New System.Drawing.Point(6, 68)
        Me.Facebook.Name = "Facebook"
        Me.Facebook.Size = New System.Drawing.Size(74, 17)
        Me.Facebook.TabIndex = 13
        Me.Facebook.Text = "Facebook"
        Me.ToolTip1.SetToolTip(Me.Facebook, "Facebook® for BlackBerry® smartphones makes it even easier to connect with your f" & _
                "riends, and share your updates while you're on the go.")
        Me.Facebook.UseVisualStyleBackColor = True
        '
        'MSN
        '
        Me.MSN.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MSN.AutoSize = True
        Me.MSN.Checked = My.MySettings.Default.MSN
        Me.MSN.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MSN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSN.Location = New System.Drawing.Point(108, 51)
        Me.MSN.Name = "MSN"
        Me.MSN.Size = New System.Drawing.Size(105, 17)
        Me.MSN.TabIndex = 11
        Me.MSN.Text = "MSN Messenger"
        Me.ToolTip1.SetToolTip(Me.MSN, "MSN Messenger")
        Me.MSN.UseVisualStyleBackColor = True
        '
        'ICQ
        '
        Me.ICQ.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.ICQ.AutoSize = True
        Me.ICQ.Checked = My.MySettings.Default.ICQ
        Me.ICQ.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ICQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ICQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICQ.Location = New System.Drawing.Point(108, 34)
        Me.ICQ.Name = "ICQ"
        Me.ICQ.Size = New System.Drawing.Size(44, 17)
        Me.ICQ.TabIndex = 10
        Me.ICQ.Text = "ICQ"
        Me.ToolTip1.SetToolTip(Me.ICQ, "ICQ")
        Me.ICQ.UseVisualStyleBackColor = True
        '
        'AIM
        '
        Me.AIM.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.AIM.AutoSize = True
        Me.AIM.Checked = My.MySettings.Default.AIM
        Me.AIM.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AIM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AIM.Location = New System.Drawing.Point(6, 34)
        Me.AIM.Name = "AIM"
        Me.AIM.Size = New System.Drawing.Size(45, 17)
        Me.AIM.TabIndex = 8
        Me.AIM.Text = "AIM"
        Me.ToolTip1.SetToolTip(Me.AIM, "AOL Instant Messenger")
        Me.AIM.UseVisualStyleBackColor = True
        '
        'LangGroupBox
        '
        Me.LangGroupBox.Controls.Add(Me.Croatian)
        Me.LangGroupBox.Controls.Add(Me.Basque)
        Me.LangGroupBox.Controls.Add(Me.Hindi)
        Me.LangGroupBox.Controls.Add(Me.Vietnamese)
        Me.LangGroupBox.Controls.Add(Me.Indonesian)
        Me.LangGroupBox.Controls.Add(Me.Swedish)
        Me.LangGroupBox.Controls.Add(Me.Norwegian)
        Me.LangGroupBox.Controls.Add(Me.Danish)
        Me.LangGroupBox.Controls.Add(Me.Galician)
        Me.LangGroupBox.Controls.Add(Me.Polish)
        Me.LangGroupBox.Controls.Add(Me.Romanian)
        Me.LangGroupBox.Controls.Add(Me.Thai)
        Me.LangGroupBox.Controls.Add(Me.Chinese)
        Me.LangGroupBox.Controls.Add(Me.Korean)
        Me.LangGroupBox.Controls.Add(Me.Hungarian)
        Me.LangGroupBox.Controls.Add(Me.Greek)
        Me.LangGroupBox.Controls.Add(Me.German)
        Me.LangGroupBox.Controls.Add(Me.Czech)
        Me.LangGroupBox.Controls.Add(Me.Catalan)
        Me.LangGroupBox.Controls.Add(Me.Turkish)
        Me.LangGroupBox.Controls.Add(Me.Afrikaans)
        Me.LangGroupBox.Controls.Add(Me.Arabic)
        Me.LangGroupBox.Controls.Add(Me.Hebrew)
        Me.LangGroupBox.Controls.Add(Me.Russian)
        Me.LangGroupBox.Controls.Add(Me.Japanese)
        Me.LangGroupBox.Controls.Add(Me.Italian)
        Me.LangGroupBox.Controls.Add(Me.UKEnglish)
        Me.LangGroupBox.Controls.Add(Me.French)
        Me.LangGroupBox.Controls.Add(Me.Spanish)
        Me.LangGroupBox.Controls.Add(Me.Portuguese)
        Me.LangGroupBox.Controls.Add(Me.Dutch)
        Me.LangGroupBox.Controls.Add(Me.RemoveLangs)
        Me.LangGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LangGroupBox.Location = New System.Drawing.Point(570, 1)
        Me.LangGroupBox.Name = "LangGroupBox"
        Me.LangGroupBox.Size = New System.Drawing.Size(248, 209)
        Me.LangGroupBox.TabIndex = 195
        Me.LangGroupBox.TabStop = False
        Me.LangGroupBox.Text = "Languages:"
        '
        'Croatian
        '
        Me.Croatian.AutoSize = True
        Me.Croatian.Checked = My.MySettings.Default.Croation
        Me.Croatian.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Croation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Croatian.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Croatian.Location = New System.Drawing.Point(6, 119)
        Me.Croatian.Name = "Croatian"
        Me.Croatian.Size = New System.Drawing.Size(65, 17)
        Me.Croatian.TabIndex = 221
        Me.Croatian.Text = "Croatian"
        Me.Croatian.UseVisualStyleBackColor = True
        '
        'Basque
        '
        Me.Basque.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Basque.AutoSize = True
        Me.Basque.Checked = My.MySettings.Default.Basque
        Me.Basque.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Basque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Basque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Basque.Location = New System.Drawing.Point(6, 68)
        Me.Basque.Name = "Basque"
        Me.Basque.Size = New System.Drawing.Size(62, 17)
        Me.Basque.TabIndex = 220
        Me.Basque.Text = "Basque"
        Me.Basque.UseVisualStyleBackColor = True
        '
        'Hindi
        '
        Me.Hindi.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Hindi.AutoSize = True
        Me.Hindi.Checked = My.MySettings.Default.Hindi
        Me.Hindi.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Hindi", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Hindi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hindi.Location = New System.Drawing.Point(82, 85)
        Me.Hindi.Name = "Hindi"
        Me.Hindi.Size = New System.Drawing.Size(50, 17)
        Me.Hindi.TabIndex = 30
        Me.Hindi.Text = "Hindi"
        Me.Hindi.UseVisualStyleBackColor = True
        '
        'Vietnamese
        '
        Me.Vietnamese.AccessibleRole = System.Windows.Forms.AccessibleRole.RadioButton
        Me.Vietnamese.AutoSize = True
        Me.Vietnamese.Checked = My.MySettings.Default.Vietnamese
        Me.Vietnamese.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Vietnamese", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Vietnamese.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vietnamese.Location = New System.Drawing.Point(160, 170)
        Me.Vietnamese.Name = "Vietnamese"
        Me.Vietnamese.Size = New System.Drawing.Size(81, 17)
        Me.Vietnamese.TabIndex = 29
        Me.Vietnamese.Text = "Vietnamese"
        Me.Vietnamese.UseVisualStyleBackColor = True
        '
        'Indonesian
        '
        Me.Indonesian.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Indonesian.AutoSize = True
        Me.Indonesian.Checked = My.MySettings.Default.Indonesian
        Me.Indonesian.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Indonesian", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Indonesian.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Indonesian.Location = New System.Drawing.Point(82, 119)
        Me.Indonesian.Name = "Indonesian"
        Me.Indonesian.Size = New System.Drawing.Size(78, 17)
        Me.Indonesian.TabIndex = 28
        Me.Indonesian.Text = "Indonesian"
        Me.Indonesian.UseVisualStyleBackColor = True
        '
        'Swedish
        '
        Me.Swedish.AutoSize = True
        Me.Swedish.Checked = My.MySettings.Default.Swedish
        Me.Swedish.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Swedish", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Swedish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Swedish.Location = New System.Drawing.Point(160, 102)
        Me.Swedish.Name = "Swedish"
        Me.Swedish.Size = New System.Drawing.Size(66, 17)
        Me.Swedish.TabIndex = 27
        Me.Swedish.Text = "Swedish"
        Me.Swedish.UseVisualStyleBackColor = True
        '
        'Norwegian
        '
        Me.Norwegian.AutoSize = True
        Me.Norwegian.Checked = My.MySettings.Default.Norwegian
        Me.Norwegian.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Norwegian", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Norwegian.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Norwegian.Location = New System.Drawing.Point(82, 187)
        Me.Norwegian.Name = "Norwegian"
        Me.Norwegian.Size = New System.Drawing.Size(77, 17)
        Me.Norwegian.TabIndex = 26
        Me.Norwegian.Text = "Norwegian"
        Me.Norwegian.UseVisualStyleBackColor = True
        '
        'Danish
        '
        Me.Danish.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Danish.AutoSize = True
        Me.Danish.Checked = My.MySettings.Default.Danish
        Me.Danish.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Danish", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Danish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Danish.Location = New System.Drawing.Point(6, 153)
        Me.Danish.Name = "Danish"
        Me.Danish.Size = New System.Drawing.Size(59, 17)
        Me.Danish.TabIndex = 25
        Me.Danish.Text = "Danish"
        Me.Danish.UseVisualStyleBackColor = True
        '
        'Galician
        '
        Me.Galician.AutoSize = True
        Me.Galician.Checked = My.MySettings.Default.Galician
        Me.Galician.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Galician", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Galician.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Galician.Location = New System.Drawing.Point(82, 17)
        Me.Galician.Name = "Galician"
        Me.Galician.Size = New System.Drawing.Size(64, 17)
        Me.Galician.TabIndex = 24
        Me.Galician.Text = "Galician"
        Me.Galician.UseVisualStyleBackColor = True
        '
        'Polish
        '
        Me.Polish.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Polish.AutoSize = True
        Me.Polish.Checked = My.MySettings.Default.Polish
        Me.Polish.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Polish", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Polish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polish.Location = New System.Drawing.Point(160, 17)
        Me.Polish.Name = "Polish"
        Me.Polish.Size = New System.Drawing.Size(54, 17)
        Me.Polish.TabIndex = 23
        Me.Polish.Text = "Polish"
        Me.Polish.UseVisualStyleBackColor = True
        '
        'Romanian
        '
        Me.Romanian.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Romanian.AutoSize = True
        Me.Romanian.Checked = My.MySettings.Default.Romanian
        Me.Romanian.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Romanian", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Romanian.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Romanian.Location = New System.Drawing.Point(160, 51)
        Me.Romanian.Name = "Romanian"
        Me.Romanian.Size = New System.Drawing.Size(74, 17)
        Me.Romanian.TabIndex = 22
        Me.Romanian.Text = "Romanian"
        Me.Romanian.UseVisualStyleBackColor = True
        '
        'Thai
        '
        Me.Thai.AutoSize = True
        Me.Thai.Checked = My.MySettings.Default.Thai
        Me.Thai.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Thai", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Thai.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Thai.Location = New System.Drawing.Point(160, 119)
        Me.Thai.Name = "Thai"
        Me.Thai.Size = New System.Drawing.Size(47, 17)
        Me.Thai.TabIndex = 21
        Me.Thai.Text = "Thai"
        Me.Thai.UseVisualStyleBackColor = True
        '
        'Chinese
        '
        Me.Chinese.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Chinese.AutoSize = True
        Me.Chinese.Checked = My.MySettings.Default.Chinese
        Me.Chinese.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Chinese", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Chinese.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chinese.Location = New System.Drawing.Point(6, 102)
        Me.Chinese.Name = "Chinese"
        Me.Chinese.Size = New System.Drawing.Size(64, 17)
        Me.Chinese.TabIndex = 20
        Me.Chinese.Text = "Chinese"
        Me.Chinese.UseVisualStyleBackColor = True
        '
        'Korean
        '
        Me.Korean.AutoSize = True
        Me.Korean.Checked = My.MySettings.Default.Korean
        Me.Korean.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Korean", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Korean.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Korean.Location = New System.Drawing.Point(82, 170)
        Me.Korean.Name = "Korean"
        Me.Korean.Size = New System.Drawing.Size(60, 17)
        Me.Korean.TabIndex = 19
        Me.Korean.Text = "Korean"
        Me.Korean.UseVisualStyleBackColor = True
        '
        'Hungarian
        '
        Me.Hungarian.AutoSize = True
        Me.Hungarian.Checked = My.MySettings.Default.Hungarian
        Me.Hungarian.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Hungarian", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Hungarian.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hungarian.Location = New System.Drawing.Point(82, 102)
        Me.Hungarian.Name = "Hungarian"
        Me.Hungarian.Size = New System.Drawing.Size(75, 17)
        Me.Hungarian.TabIndex = 18
        Me.Hungarian.Text = "Hungarian"
        Me.Hungarian.UseVisualStyleBackColor = True
        '
        'Greek
        '
        Me.Greek.AutoSize = True
        Me.Greek.Checked = My.MySettings.Default.Greek
        Me.Greek.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Greek", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Greek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Greek.Location = New System.Drawing.Point(82, 51)
        Me.Greek.Name = "Greek"
        Me.Greek.Size = New System.Drawing.Size(55, 17)
        Me.Greek.TabIndex = 17
        Me.Greek.Text = "Greek"
        Me.Greek.UseVisualStyleBackColor = True
        '
        'German
        '
        Me.German.AutoSize = True
        Me.German.Checked = My.MySettings.Default.German
        Me.German.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "German", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.German.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.German.Location = New System.Drawing.Point(82, 34)
        Me.German.Name = "German"
        Me.German.Size = New System.Drawing.Size(63, 17)
        Me.German.TabIndex = 16
        Me.German.Text = "German"
        Me.German.UseVisualStyleBackColor = True
        '
        'Czech
        '
        Me.Czech.AutoSize = True
        Me.Czech.Checked = My.MySettings.Default.Czech
        Me.Czech.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Czech", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Czech.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Czech.Location = New System.Drawing.Point(6, 136)
        Me.Czech.Name = "Czech"
        Me.Czech.Size = New System.Drawing.Size(56, 17)
        Me.Czech.TabIndex = 15
        Me.Czech.Text = "Czech"
        Me.Czech.UseVisualStyleBackColor = True
        '
        'Catalan
        '
        Me.Catalan.AutoSize = True
        Me.Catalan.Checked = My.MySettings.Default.Catalan
        Me.Catalan.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Catalan", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Catalan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Catalan.Location = New System.Drawing.Point(6, 85)
        Me.Catalan.Name = "Catalan"
        Me.Catalan.Size = New System.Drawing.Size(62, 17)
        Me.Catalan.TabIndex = 14
        Me.Catalan.Text = "Catalan"
        Me.Catalan.UseVisualStyleBackColor = True
        '
        'Turkish
        '
        Me.Turkish.AutoSize = True
        Me.Turkish.Checked = My.MySettings.Default.Turkish
        Me.Turkish.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Turkish", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Turkish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Turkish.Location = New System.Drawing.Point(160, 136)
        Me.Turkish.Name = "Turkish"
        Me.Turkish.Size = New System.Drawing.Size(61, 17)
        Me.Turkish.TabIndex = 13
        Me.Turkish.Text = "Turkish"
        Me.Turkish.UseVisualStyleBackColor = True
        '
        'Afrikaans
        '
        Me.Afrikaans.AutoSize = True
        Me.Afrikaans.Checked = My.MySettings.Default.Afrikaans
        Me.Afrikaans.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Afrikaans", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Afrikaans.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Afrikaans.Location = New System.Drawing.Point(6, 34)
        Me.Afrikaans.Name = "Afrikaans"
        Me.Afrikaans.Size = New System.Drawing.Size(70, 17)
        Me.Afrikaans.TabIndex = 12
        Me.Afrikaans.Text = "Afrikaans"
        Me.Afrikaans.UseVisualStyleBackColor = True
        '
        'Arabic
        '
        Me.Arabic.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Arabic.AutoSize = True
        Me.Arabic.Checked = My.MySettings.Default.ArabicLang
        Me.Arabic.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ArabicLang", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Arabic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Arabic.Location = New System.Drawing.Point(6, 51)
        Me.Arabic.Name = "Arabic"
        Me.Arabic.Size = New System.Drawing.Size(56, 17)
        Me.Arabic.TabIndex = 11
        Me.Arabic.Text = "Arabic"
        Me.Arabic.UseVisualStyleBackColor = True
        '
        'Hebrew
        '
        Me.Hebrew.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Hebrew.AutoSize = True
        Me.Hebrew.Checked = My.MySettings.Default.Hebrew
        Me.Hebrew.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Hebrew", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Hebrew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hebrew.Location = New System.Drawing.Point(82, 68)
        Me.Hebrew.Name = "Hebrew"
        Me.Hebrew.Size = New System.Drawing.Size(63, 17)
        Me.Hebrew.TabIndex = 10
        Me.Hebrew.Text = "Hebrew"
        Me.Hebrew.UseVisualStyleBackColor = True
        '
        'Russian
        '
        Me.Russian.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Russian.AutoSize = True
        Me.Russian.Checked = My.MySettings.Default.Russian
        Me.Russian.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Russian", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Russian.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Russian.Location = New System.Drawing.Point(160, 68)
        Me.Russian.Name = "Russian"
        Me.Russian.Size = New System.Drawing.Size(64, 17)
        Me.Russian.TabIndex = 9
        Me.Russian.Text = "Russian"
        Me.Russian.UseVisualStyleBackColor = True
        '
        'Japanese
        '
        Me.Japanese.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Japanese.AutoSize = True
        Me.Japanese.Checked = My.MySettings.Default.Japanese
        Me.Japanese.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Japanese", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Japanese.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
