' Downloads a BlackBerry over-the-air application from a .jad descriptor URL on a background
' worker, and builds hybrid installs by copying files between folders. OTAWorker_DoWork reads the
' descriptor into the name, version, vendor and description boxes, then saves the .jad and each
' .cod it lists into a folder named after the app. It can also write an .alx file through WriteAlx
' and add it to FileBox and FilePathBox. IsPlainFileName checks the remote app name and each .cod
' name before they become paths. BuildHybrid_Click starts BaHWorker, and BuildAHybrid backs up
' matching install files before overwriting them from the selected loader folder.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private PlayBookIPNumberBox As NumberOnlyTextbox

    Sub OTAWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles OTAWorker.DoWork
        ' No separator is added between LoaderDir and the app name, so the OTADir setting is
        ' expected to end in a backslash.
        Dim LoaderDir As String = My.Settings.OTADir
        Dim name As String = ""
        Dim finalLine As String
        Dim FinalSplit() As String
        Dim fileLine As Object
        ' Only links containing ".jad" go on to the download; any other link gets the message in
        ' the final Else branch.
        If OTALink.Text.Contains(".jad") Then
            If OTASave.Text = "" Then
                Invoke(Sub() MsgBox("You must choose a folder to save your OTA to."))
            Else
                Invoke(Sub() ToolStripStatusLabel1.Text = "Downloading OTA...")
                Invoke(Sub() OTAFiles.Items.Clear())

                Dim WebReq As System.Net.WebRequest = System.Net.WebRequest.Create(OTALink.Text)
                Dim HttpWReq As System.Net.HttpWebRequest = DirectCast(WebReq, System.Net.HttpWebRequest)
                ' The agent string is built from the device and OS boxes. For example, device
                ' "9700" and OS "6" give "BlackBerry9700/65.0.0.1041_Profile/...".
                HttpWReq.UserAgent = "BlackBerry" & OTADevice.Text & "/" & OTAOS.Text & "5.0.0.1041_Profile/MIDP-2.1_Configuration/CLDC-1.1_VendorID/105"
                ' The descriptor text is read from this response, asked for as the chosen device.
                ' The same URL is downloaded again below to keep a local copy.
                Dim WebResp As System.Net.WebResponse = WebReq.GetResponse()

                For Each s As String In OTALink.Text.Split("/"c)
                    If s.Contains(".jad") Then
                        Using sr As New IO.StreamReader(WebResp.GetResponseStream())
                            Do
                                finalLine = sr.ReadLine()
                                ' The key is matched anywhere in the line and then removed, so
                                ' "MIDlet-Version: 1.2.0" sets the version box to "1.2.0". Only
                                ' the first matching key applies to a line.
                                If finalLine.Contains("MIDlet-Name: ") Then
                                    Invoke(Sub() OTAName.Text = finalLine.Replace("MIDlet-Name: ", ""))
                                ElseIf finalLine.Contains("MIDlet-Version: ") Then
                                    Invoke(Sub() OTAVersion.Text = finalLine.Replace("MIDlet-Version: ", ""))
                                ElseIf finalLine.Contains("MIDlet-Vendor: ") Then
                                    Invoke(Sub() OTAVendor.Text = finalLine.Replace("MIDlet-Vendor: ", ""))
                                ElseIf finalLine.Contains("MIDlet-Description: ") Then
                                    Invoke(Sub() OTADesc.Text = finalLine.Replace("MIDlet-Description: ", ""))
                                End If
                            Loop While Not sr.EndOfStream
                            sr.Close()
                        End Using
                        ' The name comes from the remote descriptor and becomes a folder. ".." is
                        ' rejected because trimming its dots leaves nothing, and "a/b" is rejected
                        ' for its separator.
                        If Not IsPlainFileName(OTAName.Text) Then
                            Invoke(Sub() ToolStripStatusLabel1.Text = "The OTA name is not a valid folder name.")
                            Invoke(Sub() MsgBox("The OTA name """ & OTAName.Text & """ is not a valid folder name."))
                            ' This early exit skips the re-enable at the end of the method, so the
                            ' button is re-enabled here.
                            Invoke(Sub() DownloadOTA.Enabled = True)
                            Exit Sub
                        End If
                        'DOWNLOAD STUFF
                        If My.Computer.FileSystem.DirectoryExists(LoaderDir & OTAName.Text) Then
                        Else
                            My.Computer.FileSystem.CreateDirectory(LoaderDir & OTAName.Text)
                        End If
                        ' The trailing backslash lets later paths be built as folder & name &
                        ' file.
                        name = OTAName.Text & "\"
                        ' DownloadFile in this two-argument form does not overwrite, so an older
                        ' copy is deleted first.
                        If My.Computer.FileSystem.FileExists(LoaderDir & name & s) Then
                            My.Computer.FileSystem.DeleteFile(LoaderDir & name & s)
                            My.Computer.Network.DownloadFile(OTALink.Text, (LoaderDir & name & s))
                        Else
                            My.Computer.Network.DownloadFile(OTALink.Text, (LoaderDir & name & s))
                        End If
                        'READ AND DOWNLOAD ALL FILES LISTED
                        Dim FileLessLink As String = OTALink.Text.Replace(s, "")
                        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(LoaderDir & name & s)
                            MyReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                            ' Splitting on ":" turns "RIM-COD-URL-1: game-1.cod" into a key and
                            ' "game-1.cod", since the parser trims whitespace by default. An
                            ' absolute URL splits into pieces such as "//host/x.cod", which
                            ' IsPlainFileName rejects because of its slashes.
                            MyReader.SetDelimiters(":")
                            While Not MyReader.EndOfData
                                FinalSplit = MyReader.ReadFields
                                For Each field As String In FinalSplit
                                    If field.Contains(".cod") AndAlso IsPlainFileName(field) Then
                                        Invoke(Sub() OTAFiles.Items.Add(field))
                                    End If
                                Next
                            End While
                            MyReader.Close()
                        End Using
                        Invoke(Sub() OTAProgressBar.Minimum = 1)
                        ' The maximum is at least 1, so an empty list cannot set it below the
                        ' minimum. With three files the range is 1 to 3 and starts at 1, so the
                        ' bar reaches full after two steps and the third step stays at the
                        ' maximum.
                        Invoke(Sub() OTAProgressBar.Maximum = Math.Max(1, OTAFiles.Items.Count))
                        Invoke(Sub() OTAProgressBar.Value = 1)
                        Invoke(Sub() OTAProgressBar.Step = 1)
                        ' Each listed .cod is fetched from the base URL into the app folder, and
                        ' any stale copy is deleted first because the download will not overwrite.
                        For Each fileLine In OTAFiles.Items
                            If My.Computer.FileSystem.FileExists(LoaderDir & name & fileLine) Then
                                My.Computer.FileSystem.DeleteFile(LoaderDir & name & fileLine)
                                My.Computer.Network.DownloadFile(FileLessLink & fileLine, (LoaderDir & name & fileLine))
                                Invoke(Sub() OTAProgressBar.PerformStep())
                            Else
                                My.Computer.Network.DownloadFile(FileLessLink & fileLine, (LoaderDir & name & fileLine))
                                Invoke(Sub() OTAProgressBar.PerformStep())
                            End If
                        Next
                    End If
                Next

                ' Copies the descriptor values into the Desktop-install fields, so the .alx file
                ' is named and described after the downloaded app.
                If Convert2Alx.Checked Then
                    name = OTAName.Text & "\"
                    Invoke(Sub() AppText.Text = OTAName.Text)
                    Invoke(Sub() Description.Text = OTADesc.Text)
                    Invoke(Sub() VersionText.Text = OTAVersion.Text)
                    Invoke(Sub() VendorText.Text = OTAVendor.Text)
                    Invoke(Sub() FileText.Text = OTAName.Text)
                    ' An existing .alx file is never overwritten, and the user is told to remove
                    ' or rename it.
                    If My.Computer.FileSystem.FileExists(My.Settings.OTADir & "\" & name & FileText.Text & ".alx") Then
                        Invoke(Sub() ToolStripStatusLabel1.Text = FileText.Text & ".alx already exists, delete or rename it...")
                        Invoke(Sub() MsgBox(FileText.Text & ".alx already exists, delete or rename it!"))
                    Else
                        Invoke(Sub() ToolStripStatusLabel1.Text = "Creating .alx file for your Desktop Install...")
                        Dim writer As New System.IO.StreamWriter(My.Settings.OTADir & "\" & name & FileText.Text & ".alx")
                        ' Only .cod names from the downloaded list are passed to WriteAlx.
                        WriteAlx(writer, OTAFiles.Items.Cast(Of String)().Where(Function(item) item.Contains(".cod")).ToList())
                        writer.Close()
                        ' The name and the full path are added together, so the two lists stay in
                        ' step.
                        Invoke(Sub() FileBox.Items.Add(FileText.Text & ".alx"))
                        Invoke(Sub() FilePathBox.Items.Add(My.Settings.OTADir & "\" & name & FileText.Text & ".alx"))
                        Invoke(Sub() ToolStripStatusLabel1.Text = ".alx file created for your Desktop Install...")
                        Invoke(Sub() ToolStripStatusLabel1.Text = "Your " & OTAName.Text & " has been downloaded " & FileText.Text & ".alx has been created!")
                        If OpenOTAFolder.Checked Then
                            ' Opens the app folder in Explorer, using the same LoaderDir & name
                            ' path the files were saved to.
                            Shell("explorer """ & LoaderDir & name & """", AppWinStyle.MinimizedFocus)
                        End If
                        Invoke(Sub() MsgBox("Your " & OTAName.Text & " has been downloaded " & FileText.Text & ".alx has been created!"))
                    End If
                Else
                    ' name is set only when a .jad segment was found, so otherwise the Explorer
                    ' call opens LoaderDir itself.
                    Invoke(Sub() ToolStripStatusLabel1.Text = "Your " & OTAName.Text & " OTA has been downloaded!")
                    If OpenOTAFolder.Checked Then
                        Shell("explorer """ & LoaderDir & name & """", AppWinStyle.MinimizedFocus)
                    End If
                    Invoke(Sub() MsgBox("Your " & OTAName.Text & " OTA has been downloaded!"))
                End If
            End If
        Else
            Invoke(Sub() MsgBox("Your URL must end in .jad for the OTA to be downloaded."))
        End If
        ' Re-enables the download button after the normal paths through the method, including the
        ' missing-folder and bad-URL messages.
        Invoke(Sub() DownloadOTA.Enabled = True)
    End Sub

    ''' <summary>
    ''' Returns True only for a single file-name segment. Null, empty, blank and dots-only values
    ''' fail, as does any value with a character from GetInvalidFileNameChars, which includes path
    ''' separators. "game.cod" passes and "../x.cod" fails.
    ''' </summary>
    Private Shared Function IsPlainFileName(ByVal value As String) As Boolean
        If String.IsNullOrEmpty(value) OrElse value.Trim().TrimEnd("."c).Length = 0 Then
            Return False
        End If
        Return value.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) < 0
    End Function

    ''' <summary>
    ''' Backs up the install's files that match SearchString into Java\ChangedFiles. It then
    ''' overwrites them with matching files from the selected loader folder. A file already backed
    ''' up keeps its first backup, so the original survives later builds. Repeated runs add duplicate names to IaHInstallList.
    ''' </summary>
    Sub BuildAHybrid(ByVal SearchString As String, ByVal Selection As ComboBox)
        Dim RimDir As String = My.Settings.InstallDir
        ' Search current build for files to transfer.
        For Each fileLine As String In My.Computer.FileSystem.GetFiles( _
        RimDir & "\Java\", _
        FileIO.SearchOption.SearchTopLevelOnly, _
        SearchString)
            Dim fromFile As New System.IO.FileInfo(fileLine)
            ' The first backup is the original; a later build must not replace it.
            If Not My.Computer.FileSystem.FileExists(RimDir & "\Java\ChangedFiles\" & fromFile.Name) Then
            My.Computer.FileSystem.CopyFile(fileLine, _
        RimDir & "\Java\ChangedFiles\" & fromFile.Name, _
        True)
            End If
        Next fileLine
        ' Search loader folder for files to transfer.
        For Each fileLine As String In My.Computer.FileSystem.GetFiles( _
        My.Settings.LoaderDir & Selection.SelectedItem & "\Java\", _
        FileIO.SearchOption.SearchTopLevelOnly, _
        SearchString)
            Dim fromFile As New System.IO.FileInfo(fileLine)
            ' This overwrite runs after the backup loop, so each original install file is copied
            ' to ChangedFiles before it is replaced.
            My.Computer.FileSystem.CopyFile(fileLine, _
        RimDir & "\Java\" & fromFile.Name, _
        True)
            ' Records every file copied in, so the list shows what the build changed.
            IaHInstallList.Items.Add(fromFile.Name)
        Next fileLine
    End Sub

    Sub BuildHybrid_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BuildHybrid.Click
        If OSFolder.Text = "" Then
            MsgBox("You must choose a folder to save your hybrid files to.")
            Return
        End If
        ' RunWorkerAsync throws if the worker is already running, so a second click while busy
        ' does nothing.
        If Me.BaHWorker.IsBusy = True Then
            Exit Sub
        End If
        Me.BaHWorker.RunWorkerAsync()
        BuildHybrid.Enabled = False
        ' A bar left full by an earlier build is reset, so the new run starts from zero.
        If BaHProgressBar.Value >= 100 Then
            BaHProgressBar.Value = 0
        End If
    End Sub
End Class
