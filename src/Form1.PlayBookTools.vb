' Handles the tablet tools on the main form. It lists installed apps by running a Java deploy
' tool, saves the shared text box to a file, opens the device share, toggles helper windows and a
' desktop shortcut, and confirms a font choice. The app listing and both save handlers meet in
' PBDeviceInfoBox: the listing fills it and enables SaveAppRead, and each save writes the box's
' lines to a file. Several controls keep their state in their own caption text, so editing those
' captions changes behaviour. NumberOnlyTextbox hooks KeyDown on an existing TextBox so only
' digits, editing keys and optionally a decimal point get through, and it forwards accepted keys
' to a caller-supplied handler.
Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Delegate Sub delUpdate()

    ''' <summary>
    ''' Runs the deploy tool with -listInstalledApps and reads its standard output line by line into
    ''' PBDeviceInfoBox, rewriting known fields into readable text. The reading is synchronous on
    ''' the UI thread, so the form does not repaint until the tool's output ends.
    ''' </summary>
    Private Sub ListPBApps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListPBApps.Click
        HideInfoBox.Visible = True
        ' Only the app-read save stays enabled, so the save button matches what the shared box now
        ' holds.
        SavePBDeviceInfo.Enabled = False
        SaveAppRead.Enabled = True
        PlayBookProgressBar.MarqueeAnimationSpeed = 20
        ToolStripStatusLabel1.Text = "Reading PlayBook's Apps..."
        PBDeviceInfoBox.Visible = True
        PBDeviceInfoBox.Clear()
        Dim app As New System.Diagnostics.Process()
        ' The command line is kept in the form-level PlayBookInfo; the IP and password come
        ' straight from the text boxes.
        PlayBookInfo = "-Xmx512M -jar lib\BarDeploy.jar -listInstalledApps -device " & QuoteArgument(PlayBookIP.Text) & " -password " & QuoteArgument(PlayBookPassword.Text)
        ' The selected PBBox item is appended as a further argument; with nothing selected,
        ' Nothing concatenates as an empty string. java.exe is started by name, so the normal
        ' executable search decides which runtime runs.
        Dim appinfo As New System.Diagnostics.ProcessStartInfo("java.exe", PlayBookInfo & " " & PBBox.SelectedItem)
        ' UseShellExecute must be False for RedirectStandardOutput to be allowed.
        appinfo.UseShellExecute = False
        appinfo.CreateNoWindow = True
        appinfo.RedirectStandardOutput = True
        app.StartInfo = appinfo
        app.Start()
        Dim info As System.IO.StreamReader = app.StandardOutput()
        Dim outputLine As String
        Dim line As String
        line = ""
        ' The body runs once before EndOfStream is tested. If the tool prints nothing, ReadLine
        ' returns Nothing, Split then throws, and the Catch below reports the connection failure.
        Do

            outputLine = info.ReadLine()
            Try
                ' Each output line is split on commas into fields. For a line such as
                ' name::Foo,size::2048, the box receives "Name: Foo" and then "Size: 2048 bytes".
                For Each line In outputLine.Split(","c)
                    '-----print nice---
                    If line.Contains("name") Then
                        ' Contains is a case-sensitive substring test and the first matching
                        ' branch wins. Because "name" is tested first, any field containing that
                        ' text anywhere is shown as a name, even if it also holds "vendor" or
                        ' "version".
                        line = line.Replace("name::", "Name: ")
                        PBDeviceInfoBox.AppendText(line + vbNewLine)
                    ElseIf line.Contains("vendor") Then
                        line = line.Replace("vendor::", "Vendor: ")
                        PBDeviceInfoBox.AppendText(line + vbNewLine)
                    ElseIf line.Contains("version") Then
                        line = line.Replace("version::", "Version: ")
                        PBDeviceInfoBox.AppendText(line + vbNewLine)
                    ElseIf line.Contains("size") Then
                        line = line.Replace("size::", "Size: ")
                        PBDeviceInfoBox.AppendText(line + " bytes" + vbNewLine)
                    ElseIf line.Contains("source::websl") Then
                    ElseIf line.Contains("source::developer") Then 'none found in system_apps EVER
                        'nothing
                    ElseIf line.Contains("source::appworld") Then
                        ' The blank line written after an App World source separates this app's
                        ' block from the next one in the box.
                        line = "Source: App World"
                        PBDeviceInfoBox.AppendText(line + vbNewLine + vbNewLine)
                    End If
                    ' This second chain tests the same field after any rewrite by the first chain,
                    ' and it runs only when system apps are shown. A match replaces the whole
                    ' field with a fixed display name. Since the first chain's websl branch writes
                    ' nothing, "Source: System Software" appears only through this chain, so with
                    ' system apps hidden those entries get no source line.
                    If HideSystemApps.Checked = False Then
                        If line.Contains("sys.Bing") Then
                            line = "Name: Bing"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.airtunes") Then
                            line = "Name: Air Tunes"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.appworld") Then
                            line = "Name: App World"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.bbbridge") Then
                            line = "Name: BlackBerry Bridge"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.bridgeBBM") Then
                            line = "Name: Bridge BBM"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.bridgeBrowser") Then
                            line = "Name: Bridge Browser"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.bridgeCalendar") Then
                            line = "Name: Bridge Calendar"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.bridgeContacts") Then
                            line = "Name: Bridge Contacts"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.bridgeMemoPad") Then
                            line = "Name: Bridge MemoPad"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.bridgeMessages") Then
                            line = "Name: Bridge Messages"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.bridgeTasks") Then
                            line = "Name: Bridge Tasks"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.browser") Then
                            line = "Name: Browser"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.calculator") Then
                            line = "Name: Calculator"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.camera") Then
                            line = "Name: Camera"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.dxtg.sstg") Then
                            line = "Name: Slideshow To Go"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.dxtg.stg") Then
                            line = "Name: Sheets To Go"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.dxtg.wtg") Then
                            line = "Name: Word To Go"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.filebrowser") Then
                            line = "Name: File Browser"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.help") Then
                            line = "Name: Help"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.musicstore") Then
                            line = "Name: Music Store"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.pictures") Then
                            line = "Name: Pictures"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.podcasts") Then
                            line = "Name: Podcasts"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.screensaver") Then
                            line = "Name: Screensaver Video"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.shutdown") Then
                            line = "Name: Power Off "
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.uri.aol") Then
                            line = "Name: AOL"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.uri.gmail") Then
                            line = "Name: Gmail"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.uri.hotmail") Then
                            line = "Name: Hotmail"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.uri.twitter") Then
                            line = "Name: Twitter"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.uri.yahoo") Then
                            line = "Name: Yahoo"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.videochat") Then
                            line = "Name: Video Chat"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.videoplayer") Then
                            line = "Name: Video Player"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.voicerecorder") Then
                            line = "Name: Voice Notes"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.weather") Then
                            line = "Name: Weather"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.youtube") Then
                            line = "Name: YouTube"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("NFB") Then
                            line = "Name: NFB"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("com.adobe.AdobeReader") Then
                            line = "Name: Adobe Reader"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("com.facebookforplaybook") Then
                            line = "Name: Facebook for PlayBook"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("com.kobobooks") Then
                            line = "Name: Kobo Books"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("slacker.radio") Then
                            line = "Name: Slacker Radio"
                            PBDeviceInfoBox.AppendText(line + vbNewLine)
                        ElseIf line.Contains("sys.scrapbook") Then
                            '<--------ENDS HERE
                        ElseIf line.Contains("source::websl") Then
                            ' This is reached only if no earlier branch matched. A field
                            ' containing sys.scrapbook stops at its empty branch above, so it
                            ' writes nothing.
                            line = "Source: System Software"
                            PBDeviceInfoBox.AppendText(line + vbNewLine + vbNewLine)
                        End If
                    End If
                Next
                ' The status is set after each output line, so the text left showing comes from
                ' the last line read, success or failure.
                ToolStripStatusLabel1.Text = "Displaying App Read for PlayBook @ IP: " & PlayBookIP.Text & "."
            Catch ex As Exception
                ToolStripStatusLabel1.Text = "Unable to connect to PlayBook successfully."
            End Try

        Loop Until app.StandardOutput.EndOfStream()
        ' Close releases the Process component's resources; it does not wait for the tool to exit.
        app.Close()

        ' The marquee speed set earlier only animates while Style is Marquee; switching to Blocks
        ' here ends the animation.
        PlayBookProgressBar.Style = ProgressBarStyle.Blocks
    End Sub

    ''' <summary>
    ''' Hands the typed IP and password to the converter dialog through its properties before
    ''' ShowDialog, which blocks until the dialog closes.
    ''' </summary>
    Private Sub BarPackager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaunchBarPackager.Click
        Dim converter As New APKConverter()
        converter.PlayBookIPText = PlayBookIP.Text
        converter.PlayBookPassText = PlayBookPassword.Text
        converter.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes a header and then every line of PBDeviceInfoBox to PlayBookDeviceInfo.txt. The
    ''' relative name resolves against the process's current directory, and any existing file there
    ''' is deleted first.
    ''' </summary>
    Private Sub SavePBRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePBDeviceInfo.Click
        ToolStripStatusLabel1.Text = "Saving PlayBook read to PlayBookDeviceInfo.txt..."
        If My.Computer.FileSystem.FileExists("PlayBookDeviceInfo.txt") Then
            My.Computer.FileSystem.DeleteFile("PlayBookDeviceInfo.txt")
        End If
        Dim cFile As New StreamWriter("PlayBookDeviceInfo.txt")
        cFile.WriteLine("PlayBook Device Info")
        cFile.WriteLine("----------------------------")
        Dim line As String
        For Each line In PBDeviceInfoBox.Lines
            cFile.WriteLine(line)
        Next line
        ToolStripStatusLabel1.Text = "PlayBook Device Info saved to PlayBookDeviceInfo.txt"
        MsgBox("PlayBook Device Info saved to PlayBookDeviceInfo.txt")
        cFile.Close()
    End Sub

    ''' <summary>
    ''' Same steps as the device-info save, but with its own file name and header. Both saves read
    ''' whatever PBDeviceInfoBox currently shows.
    ''' </summary>
    Private Sub SaveAppRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAppRead.Click
        ToolStripStatusLabel1.Text = "Saving PlayBook App Read to PlayBookAppRead.txt..."
        If My.Computer.FileSystem.FileExists("PlayBookAppRead.txt") Then
            My.Computer.FileSystem.DeleteFile("PlayBookAppRead.txt")
        End If
        Dim cFile As New StreamWriter("PlayBookAppRead.txt")
        cFile.WriteLine("PlayBook App Read")
        cFile.WriteLine("----------------------------")
        Dim line As String
        For Each line In PBDeviceInfoBox.Lines
            cFile.WriteLine(line)
        Next line
        ToolStripStatusLabel1.Text = "PlayBook App Read saved to PlayBookAppRead.txt"
        MsgBox("PlayBook App Read saved to PlayBookAppRead.txt")
        cFile.Close()
    End Sub

    Private Sub LaunchPBDrive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaunchPBDrive.Click
        If My.Computer.FileSystem.DirectoryExists("Z:\") Then
            Shell("explorer Z:\", AppWinStyle.NormalFocus)
        Else
            Shell("explorer \\" & PlayBookIP.Text & "\", AppWinStyle.NormalFocus)
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the EventLogs form's default instance to match the menu item's checked state
    ''' after the click.
    ''' </summary>
    Private Sub DisplayEventLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayEventLog.Click
        If DisplayEventLog.Checked = True Then
            EventLogs.Show()
        ElseIf DisplayEventLog.Checked = False Then
            EventLogs.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Only checks whether one of these fixed Java folders exists, and warns once if none is found.
    ''' Launching java.exe elsewhere in this file does not consult this result.
    ''' </summary>
    Public Sub JavaCheck()
        If My.Computer.FileSystem.DirectoryExists("C:\Program Files (x86)\Java\") = True Then
            'Nothing, if Java is found then functionality will work.
        ElseIf My.Computer.FileSystem.DirectoryExists("C:\Program Files\Java\") = True Then
        ElseIf My.Computer.FileSystem.DirectoryExists("D:\Program Files (x86)\Java\") = True Then
        ElseIf My.Computer.FileSystem.DirectoryExists("D:\Program Files\Java\") = True Then
        ElseIf My.Computer.FileSystem.DirectoryExists("E:\Program Files\Java\") = True Then
        ElseIf My.Computer.FileSystem.DirectoryExists("E:\Program Files (x86)\Java\") = True Then
        ElseIf My.Computer.FileSystem.DirectoryExists("F:\Program Files\Java\") = True Then
        Else
            MsgBox("Java Runtime Environment not detected. Functions on the PlayBook tab may not work correctly.")
        End If
    End Sub

    ''' <summary>
    ''' The link's caption is its state: "Check All" checks every PBBox item and flips the caption,
    ''' and "Un-Check All" does the reverse. Any other caption does nothing.
    ''' </summary>
    Private Sub CheckAllBarsApks_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles CheckAllBarsApks.LinkClicked
        If CheckAllBarsApks.Text = "Check All" Then
            CheckAllBarsApks.Text = "Un-Check All"
            Dim i As Integer
            For i = 0 To PBBox.Items.Count - 1
                PBBox.SetItemChecked(i, True)
            Next
        ElseIf CheckAllBarsApks.Text = "Un-Check All" Then
            CheckAllBarsApks.Text = "Check All"
            Dim i As Integer
            For i = 0 To PBBox.Items.Count - 1
                PBBox.SetItemChecked(i, False)
            Next
        End If
    End Sub

    ''' <summary>
    ''' The button caption records whether the shortcut exists. "Remove Desktop Shortcut" deletes
    ''' IxveRen.lnk from DesktopFolder, and any other caption creates it.
    ''' </summary>
    Private Sub CreateShortcut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateShortcut.Click
        If CreateShortcut.Text = "Remove Desktop Shortcut" Then
            ' A shortcut already deleted by hand only needs the button reset.
            If My.Computer.FileSystem.FileExists(DesktopFolder & "\IxveRen.lnk") Then My.Computer.FileSystem.DeleteFile(DesktopFolder & "\IxveRen.lnk")
            CreateShortcut.Text = "Create Desktop Shortcut"
        Else
            Dim WshShell As New IWshRuntimeLibrary.WshShellClass()
            Dim Shortcut As IWshRuntimeLibrary.IWshShortcut
            ' Uses the Windows Script Host object model to build a .lnk that points at IxveRen.exe
            ' in the application's startup folder.
            Shortcut = CType(WshShell.CreateShortcut(DesktopFolder & "\IxveRen.lnk"), IWshRuntimeLibrary.IWshShortcut)
            Shortcut.TargetPath = Application.StartupPath & "\IxveRen.exe"
            Shortcut.Save()
            CreateShortcut.Text = "Remove Desktop Shortcut"
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation before marking the Latin font for removal, then sets Latin.Checked
    ''' from the answer rather than from the click itself.
    ''' </summary>
    Private Sub Latin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Latin.Click
        Dim msg As String
        Dim style As MsgBoxStyle
        Dim response As MsgBoxResult
        Dim title As String
        msg = "This is the default BlackBerry font. Removal may result in undesired effecs. Are you sure you would " + _
        "like to remove the Latin Truetype font?"   ' Define message.
        title = "Remove Default Font?"  ' Define title.
        ' DefaultButton2 makes No the default, so pressing Enter leaves the font unselected.
        style = MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2
        response = MsgBox(msg, style, title)
        If response = MsgBoxResult.Yes Then    ' User chose Yes.
            Latin.Checked = True
            ToolStripStatusLabel1.Text = "Latin Truetype font has been selected."
        Else    ' User chose No.
            Latin.Checked = False
            ToolStripStatusLabel1.Text = "Latin Truetype font has not been selected."
        End If
    End Sub

    ''' <summary>
    ''' Hides both the box and this link; ListPBApps_Click makes them visible again.
    ''' </summary>
    Private Sub HideInfoBox_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HideInfoBox.LinkClicked
        PBDeviceInfoBox.Visible = False
        HideInfoBox.Visible = False
    End Sub

    Private Sub PlayBookWarning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayBookWarning.Click
        ' The tab is selected before Show so the HowTo form opens already on that page.
        HowTo.HowToTabs.SelectedIndex = 6
        HowTo.Show()
    End Sub

    Private Sub DeleteVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteVendor.Click
        ' The click only delegates to DeleteVendorXml.
        DeleteVendorXml()
    End Sub

End Class
''' <summary>
''' Filters keystrokes for a TextBox passed in, not for this instance. Keys it accepts are forwarded
''' to the supplied KeyEventHandler, and all other keys are suppressed.
''' </summary>
Public Class NumberOnlyTextbox
    Inherits TextBox
    ''' <summary>
    ''' The TextBox whose KeyDown is filtered.
    ''' </summary>
    Protected m_ctrl As TextBox
    ''' <summary>
    ''' Optional handler called for accepted keys; Nothing skips forwarding.
    ''' </summary>
    Protected m_throw As KeyEventHandler
    Protected m_AllowDecimalsPoint As Boolean
    ''' <summary>
    ''' Attaches the filter when constructed, so the target box is filtered from then on. No code
    ''' here removes the handler.
    ''' </summary>
    Public Sub New(ByRef ctrl As TextBox, ByRef AllowDecimalsPoint As Boolean, ByRef AllowMinus As Boolean, ByRef throwb As KeyEventHandler)
        Me.m_ctrl = ctrl
        Me.m_AllowDecimalsPoint = AllowDecimalsPoint
        Me.m_throw = throwb
        AddHandler Me.m_ctrl.KeyDown, AddressOf M_OnKeyDown
    End Sub
    Protected Sub M_OnKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Starts each key as not suppressed, so only the branches below decide whether it reaches
        ' the box.
        e.SuppressKeyPress = False
        Select Case e.KeyCode
            ' When decimals are off, a point or a V without Ctrl is kept out of the box; Ctrl+V
            ' still pastes.
            Case Keys.OemPeriod, Keys.Decimal, Keys.Control, Keys.V
                'Allow them here

                If Me.m_AllowDecimalsPoint = True Then
                    ' With decimals allowed, the point or V key reaches the box and is also
                    ' forwarded to the caller's handler, if one was supplied.
                    If (Not (Me.m_throw) Is Nothing) Then
                        Me.m_throw(sender, e)
                    End If
                ElseIf Not e.Control Then
                    ' A key pressed with Ctrl held, such as Ctrl+V, is left alone here and is not
                    ' forwarded.
                    e.Handled = True
                    e.SuppressKeyPress = True
                End If
            ' Top-row and keypad digits always pass and are forwarded.
            Case Keys.D0 To Keys.D9, Keys.NumPad0 To Keys.NumPad9
                'Numbers
                If (Not (Me.m_throw) Is Nothing) Then
                    Me.m_throw(sender, e)
                End If
            ' Editing and navigation keys pass, so the user can still correct input and leave the
            ' box with Tab.
            Case Keys.Delete, Keys.Back, Keys.Enter, Keys.Return, Keys.Left, Keys.Right, Keys.Tab
                If (Not (Me.m_throw) Is Nothing) Then
                    Me.m_throw(sender, e)
                End If
            Case Else
                ' Handled plus SuppressKeyPress keeps every other key out of the box. Pressing
                ' Home, End, Up or the minus key, for example, has no effect on the text.
                e.Handled = True
                e.SuppressKeyPress = True
        End Select
    End Sub

End Class
