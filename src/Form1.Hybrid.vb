Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Build-A-Hybrid"
    ''' <summary>
    ''' The eleven module groups: their version combo, the file patterns they swap (the Shrink
    ''' worker's patterns where it has them) and their row in the build breakdown.
    ''' </summary>
    Function HybridGroups() As List(Of Tuple(Of ComboBox, String(), TextBox))
        ' The list is built anew on each call, so callers that filter it see each combo's current
        ' selection. Its order is the order the build worker swaps groups in and advances the
        ' progress bar.
        Return New List(Of Tuple(Of ComboBox, String(), TextBox)) From {
            Tuple.Create(AppManager, {"net_rim_bb_appmanager*"}, AppMgr),
            Tuple.Create(Bluetooth, {"*bluetooth*", "net_rim_bb_BT*"}, BluetoothText),
            Tuple.Create(Browser, {"net_rim_bb_browser*"}, BrowserTxt),
            Tuple.Create(Camera, {"net_rim_bb_camera*"}, CameraText),
            Tuple.Create(Fonts, {"net_rim_font_*"}, FontText),
            Tuple.Create(GPS, {"net_rim_bb_lbs*"}, GPSText),
            Tuple.Create(Media, {"net_rim_bb_media*"}, MediaTxt),
            Tuple.Create(Plazmic, {"net_rim_bb_plazmic*"}, PlazmicText),
            Tuple.Create(PLauncher, {"net_rim_bb_plauncher*"}, ProcessLauncher),
            Tuple.Create(VideoCamera, {"net_rim_bb_videorecorder*"}, VideoRecorderText),
            Tuple.Create(Keyboard, {"net_rim_bb_keyboard*"}, KeyboardText)}
    End Function

    ReadOnly Property ChangedFolder As String
        Get
            ' The backup folder is a subfolder of Java, so the top-level listing in JavaFiles
            ' never counts backups or Added.lst as Java files.
            Return My.Settings.InstallDir & "\Java\ChangedFiles\"
        End Get
    End Property

    ''' <summary>
    ''' Notes the Java files a swap brought in that had no original, for Restore Java to remove.
    ''' </summary>
    Sub RecordAdded(ByVal Before As IEnumerable(Of String))
        ' Except gives the distinct names present now but absent from the snapshot. For example,
        ' with Before {a.cod} and a Java folder now holding {a.cod, b.cod}, only b.cod is
        ' recorded. Files that replaced an existing name are not listed, because that name existed
        ' before.
        Dim Added As IEnumerable(Of String) = JavaFiles().Except(Before)
        ' AppendAllLines does not create missing folders, so the folder must exist first;
        ' CreateDirectory does nothing if it already does.
        Directory.CreateDirectory(ChangedFolder)
        ' Appending keeps the names from earlier builds and swaps, so one Restore Java removes
        ' everything added since the list was last deleted.
        File.AppendAllLines(ChangedFolder & "Added.lst", Added)
    End Sub

    Function JavaFiles() As List(Of String)
        ' Returns bare file names, not paths, so they can be compared with snapshots and joined to
        ' the backup folder.
        Return Directory.GetFiles(My.Settings.InstallDir & "\Java\").Select(Function(f) Path.GetFileName(f)).ToList()
    End Function

    Private Sub BaHWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BaHWorker.DoWork
        ' Groups left without a selected version are skipped entirely.
        Dim Chosen As List(Of Tuple(Of ComboBox, String(), TextBox)) = HybridGroups().Where(Function(g) g.Item1.SelectedItem IsNot Nothing).ToList()
        ' The version name is appended straight to LoaderDir, so LoaderDir must end with a path
        ' separator for this check to find the folder.
        Dim Missing As List(Of String) = Chosen.Select(Function(g) g.Item1.SelectedItem.ToString()).Where(Function(v) Not Directory.Exists(My.Settings.LoaderDir & v & "\Java\")).ToList()
        ' Both checks run before any file is touched, so an empty or invalid choice leaves the
        ' Java folder unchanged.
        If Chosen.Count = 0 Then
            e.Result = "Choose a version for at least one group."
        ElseIf Missing.Count > 0 Then
            e.Result = "These OS versions are not in your Loader Files folder: " & String.Join(", ", Missing.Distinct()) & ". Nothing was built."
        Else
            ' DoWork runs on a worker thread, so changes to controls are marshalled to the UI
            ' thread with Invoke.
            Invoke(Sub() IaHInstallList.Items.Clear())
            ' One snapshot for the whole build, taken before any swap, so RecordAdded sees
            ' everything the build brought in.
            Dim Before As List(Of String) = JavaFiles()
            For i As Integer = 0 To Chosen.Count - 1
                Dim Group As Tuple(Of ComboBox, String(), TextBox) = Chosen(i)
                For Each Pattern As String In Group.Item2
                    BuildAHybrid(Pattern, Group.Item1)
                Next
                ' Integer division: with 3 groups the bar reads 33, 66 and then 100, so the last
                ' group always reaches 100.
                Dim Done As Integer = (i + 1) * 100 \ Chosen.Count
                Invoke(Sub()
                           Group.Item3.Text = Group.Item1.SelectedItem.ToString()
                           BaHProgressBar.Value = Done
                       End Sub)
            Next
            RecordAdded(Before)
            e.Result = "Your hybrid has been built! " & IaHInstallList.Items.Count & " file(s) are ready to install."
        End If
    End Sub

    Private Sub BaHWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BaHWorker.RunWorkerCompleted
        BuildHybrid.Enabled = True
        ' Reading e.Result when DoWork threw would raise an exception, so the error is checked
        ' first.
        Dim Message As String = If(e.Error IsNot Nothing, "Your hybrid could not be built: " & e.Error.Message, e.Result.ToString())
        ToolStripStatusLabel1.Text = Message
        MsgBox(Message)
    End Sub

    Private Sub DeviceComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviceComboBox.SelectedIndexChanged
        ' The model is the text before the first space. Each slash-separated part shows the radio
        ' combo named "ComboBox" plus that part; all other combos are hidden.
        Dim Model As String = DeviceComboBox.Text.Split(" "c)(0)
        For Each RadioBox As ComboBox In RadioSwapBox.Controls.OfType(Of ComboBox)()
            RadioBox.Visible = Model.Split("/"c).Any(Function(m) RadioBox.Name = "ComboBox" & m)
        Next
    End Sub

    Private Sub Swap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Swap.Click
        ' When several combos are visible, the first one in the Controls order is used.
        Dim RadioBox As ComboBox = RadioSwapBox.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.Visible)
        If RadioBox Is Nothing OrElse RadioBox.SelectedItem Is Nothing OrElse RadioBox.SelectedItem.ToString() = "Leave It!" Then
            ToolStripStatusLabel1.Text = "Choose your device and the radio to swap in first."
            Return
        End If
        ' RunWorkerAsync throws if the worker is already running, so a second click is ignored.
        If SwapWorker.IsBusy Then Return
        Swap.Enabled = False
        SwapWorker.RunWorkerAsync(RadioBox)
    End Sub

    ''' <summary>
    ''' Backs up the OS's radio/platform images (.sfi and .bin) and copies in the chosen version's.
    ''' </summary>
    Private Sub SwapWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SwapWorker.DoWork
        ' The combo passed by Swap_Click arrives as an Object and is read back here.
        Dim RadioBox As ComboBox = e.Argument
        ' Throwing rather than setting Result lets the completion handler report the problem
        ' through e.Error.
        If Not Directory.Exists(My.Settings.LoaderDir & RadioBox.SelectedItem & "\Java\") Then Throw New DirectoryNotFoundException("OS " & RadioBox.SelectedItem & " is not in your Loader Files folder.")
        Dim Before As List(Of String) = JavaFiles()
        BuildAHybrid("*.sfi", RadioBox)
        BuildAHybrid("*.bin", RadioBox)
        RecordAdded(Before)
        ' The chosen version becomes the text shown in the Radio box.
        e.Result = RadioBox.SelectedItem
    End Sub

    Private Sub SwapWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SwapWorker.RunWorkerCompleted
        Swap.Enabled = True
        If e.Error IsNot Nothing Then
            Refuse("The radio could not be swapped: " & e.Error.Message)
            Return
        End If
        Radio.Text = e.Result
        ToolStripStatusLabel1.Text = "Your radio/platform has been swapped to " & e.Result & "."
        MsgBox("Your radio/platform has been swapped to " & e.Result & ".")
    End Sub

    Private Sub RestoreJava_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreJava.Click
        If Not Directory.Exists(ChangedFolder) Then
            Refuse("There is no backup to restore.")
            Return
        End If
        Dim JavaFolder As String = My.Settings.InstallDir & "\Java\"
        Dim Added As String() = {}
        ' Without Added.lst nothing is deleted, and only the backups are moved back.
        If File.Exists(ChangedFolder & "Added.lst") Then Added = File.ReadAllLines(ChangedFolder & "Added.lst")
        For Each Name As String In Added
            If File.Exists(JavaFolder & Name) Then File.Delete(JavaFolder & Name)
        Next
        ' A later build may have backed up a file an earlier one added; that is no original.
        For Each Backup As String In Directory.GetFiles(ChangedFolder)
            ' Added.lst itself and backups of added files are discarded rather than moved into
            ' Java.
            If Added.Contains(Path.GetFileName(Backup)) OrElse Path.GetFileName(Backup) = "Added.lst" Then
                File.Delete(Backup)
            Else
                ' Overwriting puts each original back over the swapped-in file. The backup folder
                ' itself is left in place, now without files.
                My.Computer.FileSystem.MoveFile(Backup, JavaFolder & Path.GetFileName(Backup), True)
            End If
        Next
        IaHInstallList.Items.Clear()
        ' Clears every breakdown row and the Radio box, since no swap is in effect any more.
        For Each Row As TextBox In HybridGroups().Select(Function(g) g.Item3).Concat({Radio})
            Row.Text = ""
        Next
        ToolStripStatusLabel1.Text = "Your original Java files have been restored."
        MsgBox("Your original Java files have been restored.")
    End Sub

    Private Sub SwapList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwapList.Click
        Dim JavaFolder As String = My.Settings.InstallDir & "\Java\"
        If Not Directory.Exists(JavaFolder) Then
            Refuse("Your OS folder has no Java folder to swap files into: " & My.Settings.InstallDir)
            Return
        End If
        Dim Files As String() = ChooseCodFiles()
        ' An empty array from ChooseCodFiles means nothing was picked, so nothing is changed.
        If Files.Length = 0 Then Return
        Dim Before As List(Of String) = JavaFiles()
        Directory.CreateDirectory(ChangedFolder)
        For Each Source As String In Files
            Dim Name As String = Path.GetFileName(Source)
            ' Only the first swap of a name backs up the original. If x.cod is swapped twice, the
            ' backup still holds the file that was there before any swap.
            If File.Exists(JavaFolder & Name) AndAlso Not File.Exists(ChangedFolder & Name) Then File.Copy(JavaFolder & Name, ChangedFolder & Name)
            File.Copy(Source, JavaFolder & Name, True)
            IaHInstallList.Items.Add(Name)
        Next
        RecordAdded(Before)
        ToolStripStatusLabel1.Text = Files.Length & " file(s) swapped in."
    End Sub

    ''' <summary>
    ''' Keeps each combo's online version list, captured the first time offline mode is toggled, so
    ''' switching back can restore it.
    ''' </summary>
    Dim FullVersionLists As New Dictionary(Of ComboBox, Object())

    Private Sub OfflineMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfflineMode.CheckedChanged
        Dim Local As String() = {}
        ' The OS folder being built is no donor of itself.
        If Directory.Exists(My.Settings.LoaderDir) Then Local = New DirectoryInfo(My.Settings.LoaderDir).GetDirectories().Select(Function(d) d.Name).Where(Function(n) My.Settings.LoaderDir & n <> My.Settings.InstallDir).ToArray()
        For Each Group As ComboBox In HybridGroups().Select(Function(g) g.Item1)
            ' The list is saved only once, so later toggles never overwrite the online list with
            ' the offline one.
            If Not FullVersionLists.ContainsKey(Group) Then FullVersionLists(Group) = Group.Items.Cast(Of Object)().ToArray()
            Group.Items.Clear()
            Group.Items.AddRange(If(OfflineMode.Checked, Local, FullVersionLists(Group)))
        Next
    End Sub

    Private Sub FindLatestHybrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindLatestHybrid.Click
        ' Index 0 and no selection (-1) are both refused.
        If DeviceComboBox.SelectedIndex <= 0 Then
            Refuse("Choose your device first.")
            Return
        End If
        ToolStripStatusLabel1.Text = "Checking for Latest " & DeviceComboBox.SelectedItem & " Hybrid..."
        ' Uses the last slash-separated part of the model, so "1111/2222 X" asks for 2222. A
        ' non-numeric part makes CInt throw.
        GrabLatest(CInt(DeviceComboBox.Text.Split(" "c)(0).Split("/"c).Last()), "LatestHybrid.txt")
    End Sub
#End Region

#Region "Install-A-Hybrid"
    Private Sub IaHConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IaHConnect.Click
        UserPin2.Text = ConnectTo(DevicePass2.Text)
    End Sub

    ''' <summary>
    ''' Both install buttons run this same handler.
    ''' </summary>
    Private Sub InstallBuiltHybrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallBuiltHybrid.Click, InstallTheHybrid.Click
        If IaHInstallList.Items.Count = 0 Then
            Refuse("Build a hybrid first: there are no files to install.")
            Return
        End If
        Dim JavaFolder As String = My.Settings.InstallDir & "\Java\"
        Try
            ' Distinct makes a name that was swapped more than once load only once; each name is
            ' resolved inside the OS's Java folder.
            Dim Answer As String = LoadCods(DevicePass2.Text, IaHInstallList.Items.Cast(Of String)().Distinct().Select(Function(n) JavaFolder & n))
            ToolStripStatusLabel1.Text = "Your hybrid has been installed."
            MsgBox("Your hybrid has been installed." & vbNewLine & Answer.Trim())
        Catch ex As Exception
            ' Any failure from loading is reported on the status line and in a message box.
            ReportPhoneError(ex)
        End Try
    End Sub
#End Region

End Class
