Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Phone Tools"
    Private Sub ConnectPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectPhone.Click
        ' This call is made directly in the click handler, so the UI waits until the phone has
        ' answered.
        UserPIN.Text = ConnectTo(DevicePass.Text)
        ' The seven tools are enabled only when ConnectTo returned a PIN. Its "Not Connected"
        ' sentinel disables all of them, including after a failed reconnect.
        For Each Tool As Button In {SaveApps, RestoreApps, RecoveryMem, Screenshot, SyncTime, FactoryReset, WipeDevice}
            Tool.Enabled = UserPIN.Text <> "Not Connected"
        Next
    End Sub

    ''' <summary>
    ''' Reads the phone's info and returns its PIN, or "Not Connected" with the reason reported.
    ''' </summary>
    Function ConnectTo(ByVal Password As String) As String
        Try
            ' Splitting on both CR and LF and dropping empty entries handles CRLF, LF or CR
            ' endings without producing blank lines.
            For Each Line As String In RunJavaLoader(Password, "deviceinfo").Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                If Line.StartsWith("PIN: 0x") Then
                    ToolStripStatusLabel1.Text = "Connected to your BlackBerry."
                    ' Substring(7) skips the seven characters of "PIN: 0x", so "PIN: 0x2a3b"
                    ' returns "2A3B".
                    Return Line.Substring(7).ToUpper()
                End If
            Next
            ' Output without a PIN line falls through to the same sentinel as a failure, but with
            ' its own status text.
            ToolStripStatusLabel1.Text = "Your BlackBerry gave no PIN."
        Catch ex As Exception
            ReportPhoneError(ex)
        End Try
        Return "Not Connected"
    End Function

    Private Sub ReadFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadFiles.Click
        ReadDeviceFiles()
    End Sub

    ''' <summary>
    ''' The modules chosen in the list, from the grid once it is shown.
    ''' </summary>
    Function SelectedModules() As List(Of String)
        ' Once the grid is shown it replaces the list box, and the module name is taken from the
        ' first cell of each selected row.
        If DataGridView1.Visible Then Return DataGridView1.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToList()
        Return JavaLoaderBox.SelectedItems.Cast(Of String)().ToList()
    End Function

    ''' <summary>
    ''' Asks for a folder, or Nothing when the user cancels.
    ''' </summary>
    Function ChooseFolder(ByVal Description As String) As String
        FolderBrowserDialog1.Description = Description
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then Return FolderBrowserDialog1.SelectedPath
        Return Nothing
    End Function

    ''' <summary>
    ''' Saves modules from the phone into Folder one by one, stepping JavaLoaderProgress.
    ''' </summary>
    Function SaveModules(ByVal Modules As List(Of String), ByVal Folder As String) As String
        ' This runs inside worker jobs, so the bar is reached through Invoke. A Maximum of at
        ' least 1 keeps the range valid for an empty list.
        Invoke(Sub()
                   JavaLoaderProgress.Value = 0
                   JavaLoaderProgress.Maximum = Math.Max(Modules.Count, 1)
               End Sub)
        For Each Name As String In Modules
            ' Modules are saved one command at a time so the bar can step after each. An exception
            ' stops the loop and leaves the rest unsaved, and it reaches RunWorkerCompleted as
            ' e.Error.
            RunJavaLoader(DevicePass.Text, "save " & QuoteArgument(Name), Folder)
            Invoke(Sub() JavaLoaderProgress.PerformStep())
        Next
        Return Modules.Count & " .COD file(s) saved to " & Folder & "."
    End Function

    ''' <summary>
    ''' Loads .cod files onto the phone and reads its list again.
    ''' </summary>
    Sub InstallCodFiles(ByVal Files As IEnumerable(Of String))
        Try
            ' All files go to the phone in a single load command. This runs on the calling thread,
            ' which is the UI thread for both the button and drag/drop.
            LoadCods(DevicePass.Text, Files)
            ToolStripStatusLabel1.Text = Files.Count() & " .COD file(s) installed."
            ReadDeviceFiles()
        Catch ex As Exception
            ReportPhoneError(ex)
        End Try
    End Sub

    Function LoadCods(ByVal Password As String, ByVal Files As IEnumerable(Of String)) As String
        Return RunJavaLoader(Password, "load " & String.Join(" ", Files.Select(Function(f) QuoteArgument(f))))
    End Function

    Sub StartPhoneJob(ByVal Worker As System.ComponentModel.BackgroundWorker, ByVal Job As Func(Of String))
        ' A second request for a busy worker is dropped without changing the status text.
        If Worker.IsBusy Then Exit Sub
        ToolStripStatusLabel1.Text = "Working with your BlackBerry..."
        ' The job itself is the worker argument. DoWork calls it on the background thread, and its
        ' returned string becomes e.Result.
        Worker.RunWorkerAsync(Job)
    End Sub

    Private Sub PhoneWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SaveReadWorker.DoWork, SaveFilesWorker.DoWork, SaveAllWorker.DoWork, RemoveFilesWorker.DoWork, ReadLogWorker.DoWork, SaveLogWorker.DoWork, SaveAppsWorker.DoWork, RestoreAppsWorker.DoWork
        ' One handler serves all eight workers because each job carries its own work. Any
        ' exception it throws ends up in e.Error.
        e.Result = CType(e.Argument, Func(Of String))()
    End Sub

    Private Sub PhoneWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SaveReadWorker.RunWorkerCompleted, SaveFilesWorker.RunWorkerCompleted, SaveAllWorker.RunWorkerCompleted, RemoveFilesWorker.RunWorkerCompleted, ReadLogWorker.RunWorkerCompleted, SaveLogWorker.RunWorkerCompleted, SaveAppsWorker.RunWorkerCompleted, RestoreAppsWorker.RunWorkerCompleted
        ' e.Result throws when Error is set, so errors are reported and the handler returns first.
        If e.Error IsNot Nothing Then
            ReportPhoneError(e.Error)
            Return
        End If
        ' The event log result is the raw log text, so it is shown in the EventLogs form instead
        ' of a message box.
        If sender Is ReadLogWorker Then
            EventLogs.EventLogBox.Text = e.Result
            EventLogs.Show()
            ToolStripStatusLabel1.Text = "Event log read."
            Return
        End If
        ' Removing and restoring change which modules are on the phone, so the list is read again
        ' before the result is shown.
        If sender Is RemoveFilesWorker Or sender Is RestoreAppsWorker Then ReadDeviceFiles()
        ToolStripStatusLabel1.Text = e.Result
        MsgBox(e.Result)
    End Sub

    Private Sub SaveRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveRead.Click
        ' Rows are captured on the UI thread before the job starts, so the background job never
        ' touches the grid. Each line joins the first three cells with spaces.
        Dim Rows As List(Of String) = DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(2).Value)).ToList()
        StartPhoneJob(SaveReadWorker, Function() WriteTextFile("DeviceRead.txt", "BlackBerry Device Read", Rows))
    End Sub

    ''' <summary>
    ''' Writes a titled text file in the current folder and returns the message naming it.
    ''' </summary>
    Function WriteTextFile(ByVal FileName As String, ByVal Title As String, ByVal Lines As IEnumerable(Of String)) As String
        ' A bare file name resolves against the current directory, and an existing file is
        ' overwritten. Using closes the file even if a write throws.
        Using cFile As New StreamWriter(FileName)
            cFile.WriteLine(Title)
            cFile.WriteLine("----------------------------")
            For Each Line As String In Lines
                cFile.WriteLine(Line)
            Next
        End Using
        Return Title & " saved to " & FileName
    End Function

    Private Sub SaveCOD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCOD.Click
        Dim Modules As List(Of String) = SelectedModules()
        ' An empty selection is refused before the folder dialog appears.
        If Modules.Count = 0 Then
            MsgBox("Select the .COD files to save first.")
            Return
        End If
        Dim Folder As String = ChooseFolder("Choose where to save the .COD files:")
        ' Nothing means the dialog was cancelled, so no job starts.
        If Folder IsNot Nothing Then StartPhoneJob(SaveFilesWorker, Function() SaveModules(Modules, Folder))
    End Sub

    Private Sub SaveAllCods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAllCods.Click
        Dim Folder As String = ChooseFolder("Choose where to save all .COD files:")
        If Folder Is Nothing Then Return
        StartPhoneJob(SaveAllWorker, Function()
                                         ' The list is read again first, so the save covers the
                                         ' modules now on the phone instead of a stale list.
                                         ReadDeviceFiles()
                                         Return SaveModules(JavaLoaderBox.Items.Cast(Of String)().ToList(), Folder)
                                     End Function)
    End Sub

    Private Sub RemoveCOD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveCOD.Click
        Dim Modules As List(Of String) = SelectedModules()
        If Modules.Count = 0 Then
            MsgBox("Select the .COD files to remove first.")
            Return
        End If
        ' DefaultButton2 makes No the default, and any answer other than Yes cancels.
        If MsgBox("Remove " & String.Join(", ", Modules) & " from your BlackBerry?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2, "Remove .COD Files") <> MsgBoxResult.Yes Then Return
        StartPhoneJob(RemoveFilesWorker, Function()
                                             ' All selected modules are erased in one command,
                                             ' with each name passed through QuoteArgument.
                                             RunJavaLoader(DevicePass.Text, "erase -f " & String.Join(" ", Modules.Select(Function(m) QuoteArgument(m))))
                                             Return Modules.Count & " .COD file(s) removed."
                                         End Function)
    End Sub

    Private Sub InstallCOD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallCOD.Click
        ' ChooseCodFiles returns an empty array on cancel, so the length check is enough.
        Dim Files As String() = ChooseCodFiles()
        If Files.Length > 0 Then InstallCodFiles(Files)
    End Sub

    ''' <summary>
    ''' Lets the user pick .cod files; none when the dialog is cancelled.
    ''' </summary>
    Function ChooseCodFiles() As String()
        OpenFileDialog1.Filter = "BlackBerry Files (*.cod)|*.cod"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Multiselect = True
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then Return OpenFileDialog1.FileNames
        Return New String() {}
    End Function

    Private Sub CodFiles_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles JavaLoaderBox.DragDrop, DataGridView1.DragDrop
        Dim Dropped As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
        ' One non-.cod file rejects the whole drop. The comparison ignores case, so ".COD" passes.
        If Dropped.Any(Function(f) Not f.EndsWith(".cod", StringComparison.OrdinalIgnoreCase)) Then
            MsgBox("Only .cod files can be installed on your BlackBerry.")
        ElseIf InstallCODonDrag.Checked Then
            InstallCodFiles(Dropped)
        Else
            ' With the option off, dropped files are not installed and only the status text
            ' changes.
            ToolStripStatusLabel1.Text = "Tick ""Install .CODs on drag/drop"" to install dropped files."
        End If
    End Sub

    Private Sub ReadEventLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadEventLog.Click
        ' The raw log text becomes the result, and RunWorkerCompleted shows it in the EventLogs
        ' form.
        StartPhoneJob(ReadLogWorker, Function() RunJavaLoader(DevicePass.Text, "eventlog"))
    End Sub

    Private Sub SaveEventLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveEventLog.Click
        ' The log is split the same way as in ConnectTo, so blank lines are not written to the
        ' file.
        StartPhoneJob(SaveLogWorker, Function() WriteTextFile("EventLog.txt", "BlackBerry Event Log", RunJavaLoader(DevicePass.Text, "eventlog").Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)))
    End Sub

    ''' <summary>
    ''' Runs one JavaLoader command after a warning whose default answer is No.
    ''' </summary>
    Sub ConfirmAndRun(ByVal Question As String, ByVal Arguments As String, ByVal Done As String)
        ' Critical icon with No as the default, so pressing Enter does not carry out the action.
        If MsgBox(Question, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Are you sure?") <> MsgBoxResult.Yes Then
            ToolStripStatusLabel1.Text = "Nothing was changed on your BlackBerry."
            Return
        End If
        ' The command runs synchronously on the UI thread, unlike the worker-based jobs.
        RunPhoneCommand(Arguments, Done)
    End Sub

    Sub RunPhoneCommand(ByVal Arguments As String, ByVal Done As String)
        Try
            RunJavaLoader(DevicePass.Text, Arguments)
            ToolStripStatusLabel1.Text = Done
            MsgBox(Done)
        Catch ex As Exception
            ReportPhoneError(ex)
        End Try
    End Sub

    Private Sub ClearEventLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearEventLog.Click
        ConfirmAndRun("Clear the event log of your BlackBerry?", "cleareventlog", "The event log has been cleared.")
    End Sub

    Private Sub WipeDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WipeDevice.Click
        ConfirmAndRun("This wipes the applications and file system of your BlackBerry. Are you sure?", "wipe", "Your BlackBerry has been wiped.")
    End Sub

    Private Sub FactoryReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FactoryReset.Click
        ConfirmAndRun("This resets your BlackBerry to its factory settings. Are you sure?", "resettofactory", "Your BlackBerry has been reset to its factory settings.")
    End Sub

    Private Sub Screenshot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Screenshot.Click
        ' The name encodes the year, month, day and 24-hour time down to the second, so two shots
        ' in the same second get the same name.
        Dim FileName As String = "Screenshot_" & Date.Now.ToString("yyyyMMdd_HHmmss") & ".bmp"
        RunPhoneCommand("screenshot " & QuoteArgument(FileName), "Screenshot saved to " & FileName)
    End Sub

    Private Sub SyncTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncTime.Click
        RunPhoneCommand("settime", "Your BlackBerry's time has been set to this computer's.")
    End Sub

    Private Sub RecoveryMem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecoveryMem.Click
        ' The value is passed to gc as it stands, and the message only reports an attempt.
        RunPhoneCommand("gc " & RecoverMemoryAmount.Value, "Memory recovery of " & RecoverMemoryAmount.Value & " MB attempted.")
    End Sub

    Private Sub SaveApps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveApps.Click
        Dim Folder As String = ChooseFolder("Choose where to save your third party apps:")
        If Folder Is Nothing Then Return
        StartPhoneJob(SaveAppsWorker, Function()
                                          ReadDeviceFiles()
                                          ' Only modules whose names start with "net_rim_" are
                                          ' left out, and everything else is saved as a third
                                          ' party app.
                                          Return SaveModules(JavaLoaderBox.Items.Cast(Of String)().Where(Function(m) Not m.StartsWith("net_rim_")).ToList(), Folder)
                                      End Function)
    End Sub

    Private Sub RestoreApps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreApps.Click
        Dim Folder As String = ChooseFolder("Choose the folder of your saved third party apps:")
        If Folder Is Nothing Then Return
        ' Files are collected on the UI thread before the job starts. The pattern searches only
        ' the top level of the chosen folder.
        Dim Files As String() = Directory.GetFiles(Folder, "*.cod")
        StartPhoneJob(RestoreAppsWorker, Function()
                                             LoadCods(DevicePass.Text, Files)
                                             ' The count is the number of files found in the
                                             ' folder, all of them sent in one load command.
                                             Return Files.Length & " third party app file(s) restored."
                                         End Function)
    End Sub
#End Region

End Class
