Imports System.ComponentModel
Imports System.IO
Imports System.Net

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when a download started from InstallToPBWorker_DoWork ends. My.Settings.CodList holds
    ''' the downloaded file name, so the extension in it picks the installer to run.
    ''' </summary>
    Private Sub WC_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles WC.DownloadFileCompleted
        If e.Error IsNot Nothing Then
            ' A failed download is reported as a failed install, with the error in the results.
            Results = e.Error.Message & vbCrLf
            ' Invoke runs the chosen result delegate on the UI thread. A name containing ".bar"
            ' picks Installed, and any other name picks APKInstalled.
            Invoke(If(My.Settings.CodList.Contains(".bar"), Installed, APKInstalled))
        ElseIf My.Settings.CodList.Contains(".bar") Then
            ' The file was saved under its bare name in the current folder, so that relative name
            ' is passed straight to java.exe.
            AltInstallBar(My.Settings.CodList)
        ElseIf My.Settings.CodList.Contains(".apk") Then
            ' Passing the name as APKFile adds the downloaded file to the ticked .apk files in the
            ' same adb session.
            APKInstall(My.Settings.CodList)
        End If
        ' Cleared after dispatch, because both installers have already received the name as an
        ' argument.
        My.Settings.CodList = ""
    End Sub
#Region "Install to PB"

    ''' <summary>
    ''' The Java check only warns and never stops the install. Only the existence of a Java folder
    ''' on a few fixed drive paths is tested.
    ''' </summary>
    Private Sub InstallToPB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallToPB.Click
        'Check for JRE
        If My.Computer.FileSystem.DirectoryExists("C:\Program Files (x86)\Java\") Then
            'do nothing
        ElseIf My.Computer.FileSystem.DirectoryExists("C:\Program Files\Java\") Then
            'do nothing
        ElseIf My.Computer.FileSystem.DirectoryExists("D:\Program Files (x86)\Java\") Then
            'do nothing
        ElseIf My.Computer.FileSystem.DirectoryExists("D:\Program Files\Java\") Then
            'do nothing
        ElseIf My.Computer.FileSystem.DirectoryExists("E:\Program Files\Java\") Then
            'do nothing
        ElseIf My.Computer.FileSystem.DirectoryExists("E:\Program Files (x86)\Java\") Then
            'do nothing
        ElseIf My.Computer.FileSystem.DirectoryExists("F:\Program Files\Java\") Then
            'do nothing
        Else
            MsgBox("Java Runtime Environment not detected. Functions on the PlayBook tab may not work correctly.")
        End If

        ' A second click while the worker runs is ignored, since RunWorkerAsync throws
        ' InvalidOperationException on a busy BackgroundWorker.
        If InstallToPBWorker.IsBusy Then Exit Sub
        InstallToPBWorker.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only starts work. Ticked local files go to InstallBar or
    ''' APKInstall on their own threads, and a remote link starts an asynchronous download that
    ''' WC_DownloadFileCompleted finishes.
    ''' </summary>
    Private Sub InstallToPBWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles InstallToPBWorker.DoWork
        Dim BAR As String = ""
        Dim APK As String = ""
        Dim PBBoxFileInstall As String
        ' BAR and APK are "yes" flags. A name containing both ".apk" and ".bar" counts only as
        ' APK, because that branch is tested first.
        For Each PBBoxFileInstall In PBBox.CheckedItems
            If PBBoxFileInstall.Contains(".apk") Then
                APK = "yes"
            ElseIf PBBoxFileInstall.Contains(".bar") Then
                BAR = "yes"
            End If
        Next
        If BAR = "yes" Then
            Dim ThreadInstallBar As New System.Threading.Thread(AddressOf Me.InstallBar)
            ThreadInstallBar.Start()
        End If

        If APK = "yes" Then
            ' Started without an argument, so APKInstall gets no downloaded file name and installs
            ' only the ticked files.
            Dim ThreadAPKInstall As New System.Threading.Thread(AddressOf Me.APKInstall)
            ThreadAPKInstall.Start()
        End If
        Dim APKStrings As String
        Dim BarStrings As String

        ' The download file name is the last "/"-separated piece of the link that contains ".bar".
        ' For "a/b/game.bar" the pieces are "a", "b" and "game.bar", so BAR, which was reused from
        ' the flag, becomes "game.bar".
        If RemoteBarLink.Text.EndsWith(".bar") Then
            Invoke(Sub() UseWaitCursor = True)
            Invoke(Sub() PlayBookProgressBar.MarqueeAnimationSpeed = 20)
            For Each BarStrings In RemoteBarLink.Text.Split("/")
                If BarStrings.Contains(".bar") Then
                    BAR = BarStrings
                End If
            Next
            Invoke(Sub() RemoteBarStatus.Text = "Downloading " & BAR & "...")
            ' Stored so that the completion handler knows which file was fetched and which
            ' installer to call.
            My.Settings.CodList = BAR
            ' The target is a bare name, so the file lands in the current folder. The call returns
            ' at once, and the install continues in WC_DownloadFileCompleted.
            WC.DownloadFileAsync(New Uri(RemoteBarLink.Text), BAR)
        ElseIf RemoteBarLink.Text.EndsWith(".apk") Then
            Invoke(Sub() UseWaitCursor = True)
            Invoke(Sub() PlayBookProgressBar.MarqueeAnimationSpeed = 20)
            For Each APKStrings In RemoteBarLink.Text.Split("/")
                If APKStrings.Contains(".apk") Then
                    APK = APKStrings
                End If
            Next
            Invoke(Sub() RemoteBarStatus.Text = "Downloading " & APK & "...")
            My.Settings.CodList = APK
            WC.DownloadFileAsync(New Uri(RemoteBarLink.Text), APK)
        ElseIf PBBox.CheckedItems.Count = 0 Then
            Invoke(Sub() MsgBox("No files selected to be installed."))
            Exit Sub
        End If
    End Sub

#Region "Install Bar"
    ''' <summary>
    ''' Drives one hidden cmd session. It writes a java BarDeploy command for each ticked .bar, then
    ''' "exit", reads all output into Results, and reports it through the Installed delegate on the
    ''' UI thread.
    ''' </summary>
    Private Sub InstallBar()
        ' The IP and password are wrapped in plain double quotes because the whole line is typed
        ' into cmd, not passed as process arguments.
        PlayBookInfo = "java -Xmx512M -jar lib\BarDeploy.jar -installApp -device " & Chr(34) & PlayBookIP.Text & Chr(34) & " -password " & Chr(34) & PlayBookPassword.Text & Chr(34)
        If LaunchBarAfterInstall.Checked = True Then
            ' Same command with -launchApp added, so each app is started after it installs.
            PlayBookInfo = "java -Xmx512M -jar lib\BarDeploy.jar -installApp -launchApp -device " & Chr(34) & PlayBookIP.Text & Chr(34) & " -password " & Chr(34) & PlayBookPassword.Text & Chr(34)
        End If
        Dim InstallPBBar As Process = New Process
        Dim ChildInstallPBBarStream As StreamReader
        Dim ProcInfo As ProcessStartInfo = New ProcessStartInfo()
        ProcInfo.FileName = "cmd"
        ProcInfo.RedirectStandardInput = True
        ProcInfo.RedirectStandardOutput = True
        ProcInfo.UseShellExecute = False
        ProcInfo.CreateNoWindow = True
        InstallPBBar.StartInfo = ProcInfo
        InstallPBBar.Start()
        Invoke(Sub() UseWaitCursor = True)
        Invoke(Sub() PlayBookProgressBar.MarqueeAnimationSpeed = 20)
        ChildInstallPBBarStream = InstallPBBar.StandardOutput
        Dim InstallPBBarStream As StreamWriter = InstallPBBar.StandardInput
        ' Turns off the echo of the prompt and typed commands, so Results holds mostly the tool's
        ' own output.
        InstallPBBarStream.WriteLine("@echo off")
        ' Moves into the program folder so that the relative path lib\BarDeploy.jar resolves.
        InstallPBBarStream.WriteLine("cd " & My.Computer.FileSystem.CurrentDirectory)
        Dim PBBoxFileInstall As String
        For Each PBBoxFileInstall In PBBox.CheckedItems
            If PBBoxFileInstall.Contains(".bar") Then
                InstallPBBarStream.WriteLine(PlayBookInfo & " " & Chr(34) & PBBoxFileInstall & Chr(34))
                Invoke(Sub() ToolStripStatusLabel1.Text = "Installing .BAR(s)...")
            End If
        Next
        ' cmd only ends after "exit". Without it, the ReadToEnd below would wait forever.
        InstallPBBarStream.WriteLine("exit")
        ' ReadToEnd returns only when cmd closes its output, after every queued install has run.
        Results = ChildInstallPBBarStream.ReadToEnd
        InstallPBBarStream.Close()
        ChildInstallPBBarStream.Close()
        Invoke(Installed)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after a .bar install. It shows Results, stops the busy indicators and
    ''' chooses the message by plain case-sensitive substring search of the tool output.
    ''' </summary>
    Private Sub UpdateText()
        txtResults.AppendText(Results)
        EventLogs.EventLogBox.AppendText(Results)
        UseWaitCursor = False
        PlayBookProgressBar.MarqueeAnimationSpeed = 0
        ' A single lowercase "success" anywhere in the combined output of several files is enough
        ' for the success message.
        If Results.Contains("success") Then
            If LaunchBarAfterInstall.Checked = True Then
                ToolStripStatusLabel1.Text = "Selected .BAR(s) have been installed/launched on the connected device. Enjoy!"
                MsgBox("Selected .BAR(s) have been installed/launched on the connected PlayBook. Enjoy!")
            Else
                ToolStripStatusLabel1.Text = "Selected .BAR(s) have been installed to the connected device. Enjoy!"
                MsgBox("Selected .BAR(s) have been installed to the connected PlayBook. Enjoy!")
            End If
        ElseIf Results.Contains("Error: Device is not in the Development Mode. Switch to Development Mode from Security settings on the device.") Then
            MsgBox("Error: Device is not in the Development Mode. Switch to Development Mode from Security settings on the device.")
        Else
            ToolStripStatusLabel1.Text = "Selected .BAR(s) have NOT been successfull installed to the connected device. Please try again."
            MsgBox("Selected .BAR(s) have NOT been successfull installed to the connected device. Please try again.")
        End If
    End Sub

    ''' <summary>
    ''' Installs one .bar by starting java.exe directly, without cmd, with each argument escaped by
    ''' QuoteArgument. It returns without waiting, and AltInstallBarProcessExited reports the
    ''' result.
    ''' </summary>
    Sub AltInstallBar(ByVal BarFile As String)
        PlayBookInfo = "-Xmx512M -jar lib\BarDeploy.jar -installApp -device " & QuoteArgument(PlayBookIP.Text) & " -password " & QuoteArgument(PlayBookPassword.Text)
        If LaunchBarAfterInstall.Checked = True Then
            PlayBookInfo = "-Xmx512M -jar lib\BarDeploy.jar -installApp -launchApp -device " & QuoteArgument(PlayBookIP.Text) & " -password " & QuoteArgument(PlayBookPassword.Text)
        End If
        Invoke(Sub() ToolStripStatusLabel1.Text = "Installing " & BarFile & "...")
        Dim BarInstall As New Process()
        ' BarFile may be a bare name. It resolves against the current folder, which the child
        ' process inherits because no WorkingDirectory is set.
        Dim BarInstallInfo As ProcessStartInfo = New ProcessStartInfo("java.exe", PlayBookInfo & " " & QuoteArgument(BarFile))
        BarInstallInfo.UseShellExecute = False
        BarInstallInfo.CreateNoWindow = True
        BarInstallInfo.RedirectStandardOutput = True
        BarInstall.StartInfo = BarInstallInfo
        ' Process.Exited is only raised when EnableRaisingEvents is True.
        BarInstall.EnableRaisingEvents = True
        ' With no SynchronizingObject, Exited arrives on a thread-pool thread, so the handler has
        ' to use Invoke for UI work.
        AddHandler BarInstall.Exited, AddressOf AltInstallBarProcessExited
        BarInstall.Start()
    End Sub

    ''' <summary>
    ''' Quotes one argument under the Windows command-line rules. Backslashes are literal unless
    ''' they come before a quote, and before a quote they are doubled and one more is added. For
    ''' a\"b the result is "a\\\"b", and for C:\dir\ it is "C:\dir\\".
    ''' </summary>
    Private Shared Function QuoteArgument(ByVal value As String) As String
        ' Nothing becomes an empty string, which yields "" so the argument still takes its place.
        If value Is Nothing Then value = ""
        Dim sb As New System.Text.StringBuilder()
        sb.Append(Chr(34))
        Dim backslashes As Integer = 0
        For Each c As Char In value
            If c = "\"c Then
                backslashes += 1
            ElseIf c = Chr(34) Then
                ' n backslashes before a quote become 2n+1, so each backslash stays literal and
                ' the quote is escaped. One backslash before a quote gives three.
                sb.Append("\"c, backslashes * 2 + 1)
                sb.Append(c)
                backslashes = 0
            Else
                ' Backslashes that are not before a quote are copied unchanged.
                sb.Append("\"c, backslashes)
                sb.Append(c)
                backslashes = 0
            End If
        Next
        ' Trailing backslashes are doubled so that they do not escape the closing quote.
        sb.Append("\"c, backslashes * 2)
        sb.Append(Chr(34))
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' The process has exited, so ReadToEnd returns its whole output. The process is then disposed,
    ''' and the result is shown on the UI thread like the other installs.
    ''' </summary>
    Private Sub AltInstallBarProcessExited(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The tool's answer decides the message, as for the other installs.
        Results = CType(sender, Process).StandardOutput.ReadToEnd()
        CType(sender, Process).Dispose()
        Invoke(Installed)
    End Sub
#End Region

#Region "Install APK"
    ''' <summary>
    ''' Installs .apk files through adb in one hidden cmd session. APKFile is a downloaded name in
    ''' the current folder. APKFiles, when given, replaces the ticked list entirely. IP, when given,
    ''' overrides the PlayBookIP box.
    ''' </summary>
    Friend Sub APKInstall(ByVal APKFile As String, Optional ByVal APKFiles As IEnumerable(Of String) = Nothing, Optional ByVal IP As String = Nothing)
        Dim InstallPlayBookAPK As Process = New Process
        Dim ChildPlayBookAPKStream As StreamReader
        Dim APKProcInfo As ProcessStartInfo = New ProcessStartInfo
        APKProcInfo.FileName = "cmd"
        APKProcInfo.RedirectStandardInput = True
        APKProcInfo.RedirectStandardOutput = True
        APKProcInfo.UseShellExecute = False
        APKProcInfo.CreateNoWindow = True
        InstallPlayBookAPK.StartInfo = APKProcInfo
        InstallPlayBookAPK.Start()
        Invoke(Sub() UseWaitCursor = True)
        Invoke(Sub() PlayBookProgressBar.MarqueeAnimationSpeed = 20)
        ChildPlayBookAPKStream = InstallPlayBookAPK.StandardOutput
        Dim InstallPlayBookAPKStream As StreamWriter = InstallPlayBookAPK.StandardInput
        ' Moves into lib so that adb resolves from there. After this, relative file paths would
        ' point into lib, which is why the downloaded APKFile gets the program folder prefixed
        ' below.
        InstallPlayBookAPKStream.WriteLine("cd " & Chr(34) & My.Computer.FileSystem.CurrentDirectory & "\lib\" & Chr(34))
        ' adb connects over TCP to port 5555 at the given IP, or at the IP box's address when IP
        ' is Nothing.
        InstallPlayBookAPKStream.WriteLine("adb connect " & Chr(34) & If(IP, PlayBookIP.Text) & ":5555" & Chr(34))
        InstallPlayBookAPKStream.WriteLine("adb root")
        Dim PBBoxAPK As String
        ' A downloaded .apk (APKFile, in the current folder) is installed with the ticked ones; the
        ' APK window hands in its own list (APKFiles) and IP instead.
        For Each PBBoxAPK In If(APKFiles, PBBox.CheckedItems.Cast(Of String)().Concat(If(APKFile Is Nothing, {}, {My.Computer.FileSystem.CurrentDirectory & "\" & APKFile})))
            If PBBoxAPK.Contains(".apk") Then
                ' The quotes are stored inside the variable, so %apkfile% expands to a quoted path
                ' that may contain spaces.
                InstallPlayBookAPKStream.WriteLine("set apkfile=" & Chr(34) & PBBoxAPK & Chr(34))
                InstallPlayBookAPKStream.WriteLine("adb install %apkfile%")
                Invoke(Sub() ToolStripStatusLabel1.Text = "Installing " & PBBoxAPK & "...")
            End If
        Next
        If RemoteBarLink.Text.EndsWith(".apk") Then
            ' Invoke waits for the UI thread, so this thread holds here until the message box is
            ' closed and only then sends "exit".
            Invoke(Sub() MsgBox(""))
        End If
        InstallPlayBookAPKStream.WriteLine("exit")
        ' Blocks until cmd exits, after every adb command has run.
        Results = ChildPlayBookAPKStream.ReadToEnd
        InstallPlayBookAPKStream.Close()
        ChildPlayBookAPKStream.Close()
        Invoke(APKInstalled)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after an APK install. Success is judged by a capital "Success" in the
    ''' output, unlike the lowercase test used for the BarDeploy output.
    ''' </summary>
    Private Sub APKUpdateText()
        txtResults.AppendText(Results)
        EventLogs.EventLogBox.AppendText(Results)
        UseWaitCursor = False
        PlayBookProgressBar.MarqueeAnimationSpeed = 0
        If Results.Contains("Success") Then
            ToolStripStatusLabel1.Text = "Selected .APK(s) have been installed to the connected device. Enjoy!"
            MsgBox("Selected .APK(s) have been installed to the connected PlayBook. Enjoy!")
        Else
            ToolStripStatusLabel1.Text = "Selected .APK(s) have NOT been successfull installed to the connected device. Please try again."
            MsgBox("Selected .APK(s) have NOT been successfull installed to the connected device. Please try again.")
        End If
    End Sub

#End Region
#End Region

#Region "Uninstall from PB"

    ''' <summary>
    ''' At least one ticked item is required. The uninstall then runs on its own thread so the form
    ''' stays responsive.
    ''' </summary>
    Private Sub UninstallFromPB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UninstallFromPB.Click
        If PBBox.CheckedItems.Count = 0 Then
            MsgBox("No files selected to be uninstalled.")
            Exit Sub
        End If
        Dim ThreadUnInstallBar As New System.Threading.Thread(AddressOf Me.UnInstallBar)
        ThreadUnInstallBar.Start()
    End Sub

    ''' <summary>
    ''' Uses the same cmd pattern as InstallBar with -uninstallApp. Any ticked item whose name does
    ''' not contain ".apk" is passed to BarDeploy, and each .apk item gets its own blocking message
    ''' instead.
    ''' </summary>
    Sub UnInstallBar()
        Dim BarToUninstall As String
        PlayBookInfo = "java -Xmx512M -jar lib\BarDeploy.jar -uninstallApp -device " & Chr(34) & PlayBookIP.Text & Chr(34) & " -password " & Chr(34) & PlayBookPassword.Text & Chr(34)
        Invoke(Sub() PlayBookProgressBar.MarqueeAnimationSpeed = 20)
        Invoke(Sub() UseWaitCursor = True)
        Dim UninstallFromPB As Process = New Process
        Dim ChildUninstallFromPBStream As StreamReader
        Dim UninstallProcInfo As ProcessStartInfo = New ProcessStartInfo()
        UninstallProcInfo.FileName = "cmd"
        UninstallProcInfo.RedirectStandardInput = True
        UninstallProcInfo.RedirectStandardOutput = True
        UninstallProcInfo.UseShellExecute = False
        UninstallProcInfo.CreateNoWindow = True
        UninstallFromPB.StartInfo = UninstallProcInfo
        UninstallFromPB.Start()
        Invoke(Sub() UseWaitCursor = True)
        Invoke(Sub() PlayBookProgressBar.MarqueeAnimationSpeed = 20)
        ChildUninstallFromPBStream = UninstallFromPB.StandardOutput
        Dim UninstallFromPBStream As StreamWriter = UninstallFromPB.StandardInput
        UninstallFromPBStream.WriteLine("@echo off")
        UninstallFromPBStream.WriteLine("cd " & My.Computer.FileSystem.CurrentDirectory)
        For Each BarToUninstall In PBBox.CheckedItems
            If BarToUninstall.Contains(".apk") Then
                Invoke(Sub() MsgBox("APK files can not be uninstalled using this method. To remove the app go to Settings > Applications > Manage Applications"))
            Else
                UninstallFromPBStream.WriteLine(PlayBookInfo & " " & Chr(34) & BarToUninstall & Chr(34))
                Invoke(Sub() ToolStripStatusLabel1.Text = "Uninstalling " & BarToUninstall & "...")
            End If
        Next
        UninstallFromPBStream.WriteLine("exit")
        ' Results holds the combined output of every uninstall command, for the UI-thread handler
        ' behind Uninstalled.
        Results = ChildUninstallFromPBStream.ReadToEnd
        UninstallFromPBStream.Close()
        ChildUninstallFromPBStream.Close()
        Invoke(Uninstalled)
    End Sub

    ''' <summary>
    ''' Any lowercase "success" in the combined output counts as success for all selected files.
    ''' </summary>
    Private Sub UnUpdateText()
        txtResults.AppendText(Results)
        EventLogs.EventLogBox.AppendText(Results)
        UseWaitCursor = False
        PlayBookProgressBar.MarqueeAnimationSpeed = 0
        If Results.Contains("success") Then
            ToolStripStatusLabel1.Text = "Selected .BAR(s) have been uninstalled from the connected PlayBook. Enjoy!"
            MsgBox("Selected .BAR(s) have been uninstalled from the connected PlayBook. Enjoy!")
        Else
            ToolStripStatusLabel1.Text = "Selected .BAR(s) have NOT been uninstalled from the connected PlayBook. Please try again."
            MsgBox("Selected .BAR(s) have NOT been uninstalled from the connected PlayBook. Please try again.")
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Clears the box only when it still shows that exact default address, so an address typed by
    ''' the user is kept.
    ''' </summary>
    Private Sub PlayBookIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayBookIP.Click
        If PlayBookIP.Text = "192.168.0.1" Then
            PlayBookIP.Text = ""
        End If
    End Sub

#Region "BarFolderBox Visibility"
    Private Sub AutoAddBAR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoAddBAR.CheckedChanged
        If AutoAddBAR.Checked = True Then
            BarFolderBox.Visible = True
        Else
            BarFolderBox.Visible = False
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Sorts the chosen files by name. Names containing ".bar" are added unticked to PBBox, and
    ''' names containing ".apk" go to the APKConverter window, which receives the IP and password
    ''' and is shown. A name containing both goes to both lists.
    ''' </summary>
    Private Sub AddBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBar.Click
        PBDeviceInfoBox.Visible = False
        ToolStripStatusLabel1.Text = "Browsing... (Select your .bar files to install)"
        OpenFileDialog1.Filter = "BlackBerry PlayBook Files (*.bar)|*.bar|Android Files (*.apk)|*.apk|Android and PlayBook Files (*.apk,*.bar)|*.apk;*.bar"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Multiselect = True
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' One step per chosen file plus one.
            JavaLoaderProgress.Maximum = OpenFileDialog1.FileNames.Count + 1
            Dim ChosenAPKFile As String = ""
            DragDropBar.Visible = False
            APKConverter.DragAPK.Hide()
            ' The APKConverter list is replaced on each browse, while PBBox keeps earlier entries
            ' and grows.
            APKConverter.FileBox.Items.Clear()
            For Each ChosenAPKFile In OpenFileDialog1.FileNames
                If ChosenAPKFile.Contains(".bar") Then
                    ToolStripStatusLabel1.Text = "Adding .BAR(s)..."
                    PBBox.Items.Add(ChosenAPKFile)
                    FilesGroupBox.Text = "Files (" & PBBox.Items.Count & "):"
                    ToolStripStatusLabel1.Text = "Files added..."
                End If
                If ChosenAPKFile.Contains(".apk") Then
                    APKConverter.ToolStripStatusLabel1.Text = "Adding .APKs..."
                    APKConverter.FileBox.Items.Add(ChosenAPKFile)
                    APKConverter.FilesGroupBox.Text = "Files (" & APKConverter.FileBox.Items.Count & "):"
                    APKConverter.PlayBookIPText = PlayBookIP.Text
                    APKConverter.PlayBookPassText = PlayBookPassword.Text
                    APKConverter.Show()
                    APKConverter.ToolStripStatusLabel1.Text = "Files added..."
                End If
            Next
        Else
            ToolStripStatusLabel1.Text = "You did not choose any .APK/.BAR(s). Please choose some compatible files to add."
            MsgBox("You did not choose any .APK/.BAR(s). Please choose some compatible files to add.")
        End If
        ' Runs on every path, so the status texts set above are overwritten with WelcomeText when
        ' the method ends.
        ToolStripStatusLabel1.Text = WelcomeText
    End Sub

#Region "PlayBook DeviceInfo"

    ''' <summary>
    ''' Runs java BarDeploy -listDeviceInfo on the UI thread and reads its output line by line.
    ''' Known keys are rewritten into readable labels in PBDeviceInfoBox, and the form waits until
    ''' the tool closes its output.
    ''' </summary>
    Private Sub PBDeviceInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBDeviceInfo.Click
        HideInfoBox.Visible = True
        SavePBDeviceInfo.Enabled = True
        SaveAppRead.Enabled = False
        PlayBookProgressBar.MarqueeAnimationSpeed = 20
        PBDeviceInfoBox.Visible = True
        PBDeviceInfoBox.Clear()
        Dim DeviceInfoProc As Process = New Process()
        Dim DeviceInfoProcInfo As ProcessStartInfo
        Dim DeviceInfoStream As StreamReader
        Dim DeviceInfoReadprocess As String
        Dim DevicePin As String
        ' This local hides the shared PlayBookInfo field, so the install commands are not touched.
        Dim PlayBookInfo As String = "-Xmx512M -jar lib\BarDeploy.jar -listDeviceInfo -device " & QuoteArgument(PlayBookIP.Text) & " -password " & QuoteArgument(PlayBookPassword.Text)
        Dim SelectedBar As String = ""
        ' The highlighted item, not the ticked ones, is added as an extra quoted argument when
        ' there is one.
        If PBBox.SelectedItem IsNot Nothing Then
            SelectedBar = QuoteArgument(PBBox.SelectedItem.ToString())
        End If
        DeviceInfoProcInfo = New ProcessStartInfo("java.exe", PlayBookInfo & " " & SelectedBar)
        DeviceInfoProcInfo.UseShellExecute = False
        DeviceInfoProcInfo.CreateNoWindow = True
        DeviceInfoProcInfo.RedirectStandardOutput = True
        DeviceInfoProc.StartInfo = DeviceInfoProcInfo
        DeviceInfoProc.Start()
        DeviceInfoStream = DeviceInfoProc.StandardOutput
        DevicePin = ""
        Do
            DeviceInfoReadprocess = DeviceInfoStream.ReadLine
            Try
                ' After the last line ReadLine returns Nothing, and Contains then throws. The
                ' Catch turns that into the failure status.
                If DeviceInfoReadprocess.Contains("Sending Device Info request...") Then
                    PBDeviceInfoBox.AppendText("Device Info" & vbNewLine)
                    PBDeviceInfoBox.AppendText("------------------" & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("hardwareid::") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("hardwareid::", "Hardware ID: ")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("scmbundle::") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("scmbundle::", "OS: BlackBerry Tablet OS v")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("devicepin::") Then
                    ' "devicepin::0xab12" becomes "PIN: ab12" and then "PIN: AB12" after ToUpper.
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("devicepin::0x", "PIN: ")
                    DeviceInfoReadprocess = DeviceInfoReadprocess.ToUpper() 'Convert string to uppercase
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                    ' The whole "PIN: …" line is kept, so the status reads "…PlayBook: PIN: AB12."
                    DevicePin = DeviceInfoReadprocess
                ElseIf DeviceInfoReadprocess.Contains("deviceserialnumber::") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("deviceserialnumber::", "Serial Number:")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("[n]dev_mode_enabled:b:true") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("[n]dev_mode_enabled:b:true", "Development Mode: Enabled")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("dev_mode_enabled:b:false") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("dev_mode_enabled:b:false", "Development Mode: False")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("[n]debug_token_installed:b:false") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("[n]debug_token_installed:b:false", "Debug Token Installed: False")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("[n]debug_token_installed:b:true") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("[n]debug_token_installed:b:true", "Debug Token Installed: True")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("[n]dev_mode_expiration::") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("[n]dev_mode_expiration::", "")
                    ' Every "d" is replaced: "[n]dev_mode_expiration::10d" becomes "10d", then "10
                    ' days", then "Development Mode Expiration: 10 days".
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("d", " days")
                    DeviceInfoReadprocess = "Development Mode Expiration: " & DeviceInfoReadprocess
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("air_version::") Then
                    ' The air_version line opens a new "Versions" section in the box.
                    PBDeviceInfoBox.AppendText(vbNewLine)
                    PBDeviceInfoBox.AppendText("Versions" & vbNewLine)
                    PBDeviceInfoBox.AppendText("-------------" & vbNewLine)
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("air_version::", "Air: ")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("flash_version::") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("flash_version::", "Flash: ")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("build_id::") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("build_id::", "Build ID:")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("production_device:b:true") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("production_device:b:true", "Production Device: True")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                ElseIf DeviceInfoReadprocess.Contains("production_device:b:false") Then
                    DeviceInfoReadprocess = DeviceInfoReadprocess.Replace("production_device:b:false", "Production Device: False")
                    PBDeviceInfoBox.AppendText(DeviceInfoReadprocess & vbNewLine)
                End If
                ' Set after each line, so the last line read decides the status. DevicePin stays
                ' empty until a PIN line has been seen.
                ToolStripStatusLabel1.Text = "Successfully connected to your PlayBook: " & DevicePin & "."
            Catch ex As Exception
                ToolStripStatusLabel1.Text = "Unable to connect to PlayBook successfully."
            End Try
        Loop Until DeviceInfoProc.StandardOutput.EndOfStream
        DeviceInfoProc.Close()
        PlayBookProgressBar.Style() = ProgressBarStyle.Blocks
    End Sub
#End Region

#Region "Clear Bars"
    ''' <summary>
    ''' Returns the PlayBook list to its empty state: the drop area is shown again and the labels
    ''' are reset.
    ''' </summary>
    Private Sub ClearBars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearBars.Click
        PBBox.Items.Clear()
        DragDropBar.Visible = True
        PBDeviceInfoBox.Visible = False
        CheckAllBarsApks.Text = "Check All"
        FilesGroupBox.Text = "Files:" 'Remove the (x) in the grouping box title.
    End Sub
#End Region

    Private Sub PBIPHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PBIPHelp.LinkClicked
        Dim IPHelp As String = "To obtain your PlayBook's IP address:" & vbNewLine & "Go to the PlayBook About screen." & vbNewLine & "Change drop-down from 'General' to 'Network.'" & vbNewLine & "The IPv4 is your PlayBook IP."
        Dim IPHelpTitle = "How To Get Your PlayBook IP"
        Dim IPHelpButton As MsgBoxResult
        Dim IPAbout As MsgBoxStyle
        IPAbout = MsgBoxStyle.Information Or MsgBoxStyle.DefaultButton2
        IPHelpButton = MsgBox(IPHelp, IPAbout, IPHelpTitle)
    End Sub

#Region "Save The PlayBook IP"
    Private Sub SavePlayBookIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePlayBookIP.Click
        ' Stores the IP as it is at the moment of the click, and blanks the stored value when the
        ' box is unticked.
        If SavePlayBookIP.Checked = True Then
            My.Settings.PlayBookIP = PlayBookIP.Text
        ElseIf SavePlayBookIP.Checked = False Then
            My.Settings.PlayBookIP = ""
        End If
    End Sub
#End Region

#Region "Save The PlayBook Password"
    Private Sub RememberPlayBookPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RememberPlayBookPass.Click
        ' Stores the password the same way: the value at the moment of the click, or a blank when
        ' unticked.
        If RememberPlayBookPass.Checked = True Then
            My.Settings.PlayBookPass = PlayBookPassword.Text
        ElseIf RememberPlayBookPass.Checked = False Then
            My.Settings.PlayBookPass = ""
        End If
    End Sub
#End Region

    Private Sub BrowseForBAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseForBAR.Click
        PBDeviceInfoBox.Visible = False
        ToolStripStatusLabel1.Text = "Browsing... (Select your .BAR file folder)"
        With FolderBrowserDialog1
            .SelectedPath = My.Computer.FileSystem.CurrentDirectory
            .ShowNewFolderButton = False
            .Description = "Navigate to your .BAR file folder:"
        End With
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' A trailing "\" is added because the folder path is used as a directory prefix.
            BarFolder.Text = FolderBrowserDialog1.SelectedPath & "\"
            My.Settings.BarFolder = FolderBrowserDialog1.SelectedPath & "\"
            AddFiles()
            ToolStripStatusLabel1.Text = ".BAR Folder selected. Files have been added to list!"
        Else
            ToolStripStatusLabel1.Text = "No .BAR Folder selected. No files have been added to list!"
        End If
    End Sub

#Region "Add Files"
    ''' <summary>
    ''' Replaces the list with every top-level *.bar file in My.Settings.BarFolder. The files are
    ''' added unticked as absolute paths from FileInfo.FullName.
    ''' </summary>
    Sub AddFiles()
        DragDropBar.Visible = False
        Dim PBAutoFind As String
        PBBox.Items.Clear()
        For Each PBAutoFind In My.Computer.FileSystem.GetFiles(My.Settings.BarFolder, FileIO.SearchOption.SearchTopLevelOnly, "*.bar")
            Dim f As New IO.FileInfo(PBAutoFind)
            PBBox.Items.Add(f.FullName)
        Next
    End Sub
#End Region

    Private Sub RemoteBarLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoteBarLink.Click
        ' Clears the box only while it still shows the exact prompt text, so a link typed by the
        ' user is kept.
        If RemoteBarLink.Text = "Enter a link to a .BAR file you would like to install" Then
            RemoteBarLink.Text = ""
        End If
    End Sub
End Class
