Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Create-A-JAD"
    ''' <summary>
    ''' Tells the user why Create cannot go on.
    ''' </summary>
    Function Refuse(ByVal Reason As String) As Boolean
        ' The reason goes to both the status bar and a message box; the result is always False,
        ' and the callers here ignore it.
        ToolStripStatusLabel1.Text = Reason
        MsgBox(Reason)
        Return False
    End Function

    ''' <summary>
    ''' The full path of a listed .cod file, when it was added from disk.
    ''' </summary>
    Function CodPath(ByVal CodName As String) As String
        ' Matches on file name alone against the full paths in FilePathBox, so the first path with
        ' that name wins, and a name listed from a dropped .alx or .jad with no path gives
        ' Nothing.
        For Each FullName As String In FilePathBox.Items
            If Path.GetFileName(FullName) = CodName Then Return FullName
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The size each FileBox entry was listed with, in list order; Nothing for a name read from a
    ''' dropped .alx, which comes without one.
    ''' </summary>
    Dim CodSizes As New List(Of Object)
    ''' <summary>
    ''' How many SizeBox rows have already been paired, so the next RecordCodSizes only looks at
    ''' rows added after it.
    ''' </summary>
    Dim SizesRecorded As Integer

    ''' <summary>
    ''' Pairs the names and sizes listed since the last call: a dropped .cod or .jad and Add .COD
    ''' Files list one size a name, a dropped .alx lists names alone. Runs after every drop.
    ''' </summary>
    Sub RecordCodSizes()
        Dim NewNames As Integer = FileBox.Items.Count - CodSizes.Count
        Dim NewSizes As Integer = SizeBox.Items.Count - SizesRecorded
        For i As Integer = 0 To NewNames - 1
            ' Pairs one to one only when as many sizes as names arrived; e.g. a .jad giving 3 URLs
            ' and 3 sizes pairs them, an .alx giving 2 names and no size records Nothing twice,
            ' and any other mismatch records Nothing for every new name.
            CodSizes.Add(If(NewSizes = NewNames, SizeBox.Items(SizesRecorded + i), Nothing))
        Next
        SizesRecorded = SizeBox.Items.Count
    End Sub

    ''' <summary>
    ''' A listed .cod's size: the one it was listed with, else its file's length, else Nothing.
    ''' </summary>
    Function CodSize(ByVal CodName As String) As Object
        ' Relies on RecordCodSizes having run, so CodSizes has an entry for each FileBox row; the
        ' first row with that name and a recorded size wins.
        For i As Integer = 0 To FileBox.Items.Count - 1
            If FileBox.Items(i).ToString() = CodName AndAlso CodSizes(i) IsNot Nothing Then Return CodSizes(i)
        Next
        Dim FullName As String = CodPath(CodName)
        Return If(FullName Is Nothing, Nothing, CObj(New FileInfo(FullName).Length))
    End Function

    Private Sub Create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Create.Click
        Dim Folder As String = If(Save2Shrink.Checked, OSFolder.Text, SaveTo.Text)
        ' Distinct .cod names in list order; EndsWith is case-sensitive, and rows not matching are
        ' left out of every output.
        Dim Cods As List(Of String) = FileBox.Items.Cast(Of Object)().Select(Function(i) i.ToString()).Where(Function(i) i.EndsWith(".cod")).Distinct().ToList()
        RecordCodSizes()
        Dim Unsized As List(Of String) = Cods.Where(Function(c) CodSize(c) Is Nothing).ToList()
        ' Index 0 means nothing chosen; by the mapping below, 1 is .jad, 2 .alx, 3 both, 4 .bat
        ' and 5 all three.
        If FileType.SelectedIndex <= 0 Then
            Refuse("You must choose a file type to create.")
        ElseIf Folder = "" OrElse Folder = "Browse for Save To folder..." OrElse Not Directory.Exists(Folder) Then
            Refuse("You must choose a folder to save your files to.")
        ElseIf Cods.Count = 0 Then
            Refuse("You must add the .cod files of your application.")
        ElseIf FileText.Text = "" OrElse FileText.Text = "File Name" Then
            Refuse("You must enter a file name.")
        ElseIf {1, 3, 5}.Contains(FileType.SelectedIndex) AndAlso Unsized.Count > 0 Then
            Refuse("You must add " & String.Join(", ", Unsized) & " with Add .COD Files: the .jad needs the size of each .cod file.")
        Else
            ' Ends the folder with exactly one backslash, e.g. "C:\Out/" becomes "C:\Out\", since
            ' file names are appended directly.
            Folder = Folder.TrimEnd("\"c, "/"c) & "\"
            My.Settings.CaJDir = Folder
            Dim Extensions As New List(Of String)
            If {1, 3, 5}.Contains(FileType.SelectedIndex) Then Extensions.Add(".jad")
            If {2, 3, 5}.Contains(FileType.SelectedIndex) Then Extensions.Add(".alx")
            If {4, 5}.Contains(FileType.SelectedIndex) Then Extensions.Add(".bat")
            ' Every target is checked before any is written, so an existing file stops the run
            ' with nothing overwritten.
            For Each Extension As String In Extensions
                If File.Exists(Folder & FileText.Text & Extension) Then
                    Refuse(FileText.Text & Extension & " already exists, delete or rename it!")
                    Return
                End If
            Next
            ' Names without the folder; AfterCreate adds the .zip name to this same list, so the
            ' status line below reports it too.
            Dim Written As List(Of String) = Extensions.Select(Function(x) FileText.Text & x).ToList()
            Try
                For Each Extension As String In Extensions
                    Using writer As New StreamWriter(Folder & FileText.Text & Extension)
                        If Extension = ".alx" Then WriteAlx(writer, Cods)
                        If Extension = ".jad" Then WriteJad(writer, Cods)
                        If Extension = ".bat" Then writer.WriteLine("JavaLoader.exe -u load " & String.Join(" ", Cods))
                    End Using
                Next
                ' Failures here or in AfterCreate land in the Catch; files written before the
                ' failure stay in place.
                AfterCreate(Folder, Cods, Written)
            Catch ex As Exception
                Refuse("Your files could not be created: " & ex.Message)
                Return
            End Try
            ' Reached only when nothing threw; an upload failure is reported inside AfterCreate
            ' and still counts as success.
            CreateSuccessful.Checked = True
            ToolStripStatusLabel1.Text = String.Join(", ", Written) & " created in " & Folder
        End If
    End Sub

    ''' <summary>
    ''' The desktop loader file (.alx) that Create and OTAWorker write.
    ''' </summary>
    Sub WriteAlx(ByVal writer As StreamWriter, ByVal Cods As List(Of String))
        writer.WriteLine("<loader version=""1.0"">")
        writer.WriteLine(vbTab & "<application id=""" & AppText.Text & """>")
        writer.WriteLine(vbTab & vbTab & "<name>" & AppText.Text & "</name>")
        writer.WriteLine(vbTab & vbTab & "<description>" & Description.Text & "</description>")
        writer.WriteLine(vbTab & vbTab & "<version>" & VersionText.Text & "</version>")
        writer.WriteLine(vbTab & vbTab & "<vendor>" & VendorText.Text & "</vendor>")
        writer.WriteLine(vbTab & vbTab & "<fileset Java=""1.0"">")
        ' Matches the Java\ subfolder that AfterCreate moves the .cod files into when JavaBox is
        ' ticked.
        If JavaBox.Checked Then
            writer.WriteLine(vbTab & vbTab & vbTab & "<directory>Java</directory>")
        Else
            writer.WriteLine(vbTab & vbTab & vbTab & "<directory></directory>")
        End If
        writer.WriteLine(vbTab & vbTab & vbTab & "<files>")
        For Each item As String In Cods
            ' Each name sits alone on its line, the form the .alx drop handler reads back by
            ' looking for ".cod" in a line.
            writer.WriteLine(vbTab & vbTab & vbTab & vbTab & " " & item)
        Next
        writer.WriteLine(vbTab & vbTab & vbTab & "</files>")
        writer.WriteLine(vbTab & vbTab & "</fileset>")
        writer.WriteLine(vbTab & "</application>")
        writer.WriteLine("</loader>")
    End Sub

    ''' <summary>
    ''' The OTA descriptor: the MIDlet lines, then each .cod's URL and own size in list order.
    ''' </summary>
    Sub WriteJad(ByVal writer As StreamWriter, ByVal Cods As List(Of String))
        writer.WriteLine("MIDlet-Name: " & AppText.Text)
        writer.WriteLine("MIDlet-Description: " & Description.Text)
        writer.WriteLine("MIDlet-Version: " & VersionText.Text)
        writer.WriteLine("MIDlet-Vendor: " & VendorText.Text)
        For i As Integer = 0 To Cods.Count - 1
            ' The first .cod gets unsuffixed keys and the rest -1, -2 and so on; e.g. a, b, c give
            ' RIM-COD-URL, RIM-COD-URL-1 and RIM-COD-URL-2.
            Dim Suffix As String = If(i = 0, "", "-" & i)
            writer.WriteLine("RIM-COD-URL" & Suffix & ": " & Cods(i))
            ' Create refuses a .jad while any .cod is unsized, so CodSize is not Nothing here;
            ' sizes taken from a dropped .jad are text and print as read.
            writer.WriteLine("RIM-COD-Size" & Suffix & ": " & CodSize(Cods(i)).ToString())
        Next
    End Sub

    ''' <summary>
    ''' The After Completion options: move, zip, upload, tweet and install.
    ''' </summary>
    Sub AfterCreate(ByVal Folder As String, ByVal Cods As List(Of String), ByVal Written As List(Of String))
        ' Full paths of the .cod files known on disk; names without a path are not moved,
        ' installed or zipped.
        Dim Known As List(Of String) = Cods.Select(Function(c) CodPath(c)).Where(Function(p) p IsNot Nothing).ToList()
        If MoveToDir.Checked Then
            Dim Target As String = If(JavaBox.Checked, Folder & "Java\", Folder)
            Directory.CreateDirectory(Target)
            For i As Integer = 0 To Known.Count - 1
                If File.Exists(Known(i)) Then
                    File.Move(Known(i), Target & Path.GetFileName(Known(i)))
                    ' FilePathBox and Known take the new path so CodPath, the install and the zip
                    ' find the moved file.
                    FilePathBox.Items(FilePathBox.Items.IndexOf(Known(i))) = Target & Path.GetFileName(Known(i))
                    Known(i) = Target & Path.GetFileName(Known(i))
                End If
            Next
        End If
        ' Runs before any zip or upload, with the paths as they are after any move.
        If InstallIt.Checked AndAlso Known.Count > 0 Then InstallCodFiles(Known)
        If Not ZipIt.Checked Then Return
        Dim ZipFile As String = Folder & FileText.Text & ".zip"
        ' ZipArchiveMode.Create throws when the file already exists, so an earlier archive is
        ' deleted first.
        If File.Exists(ZipFile) Then File.Delete(ZipFile)
        Using Archive As Compression.ZipArchive = Compression.ZipFile.Open(ZipFile, Compression.ZipArchiveMode.Create)
            ' Entries are flat: the created files, then the .cod files, each stored under its file
            ' name alone.
            For Each FullName As String In Written.Select(Function(w) Folder & w).Concat(Known)
                Compression.ZipFileExtensions.CreateEntryFromFile(Archive, FullName, Path.GetFileName(FullName))
            Next
        End Using
        Written.Add(FileText.Text & ".zip")
        If Not UploadIt.Checked Then Return
        Try
            Using Client As New Net.WebClient()
                ' The server's response body, decoded as UTF-8 and trimmed, is taken as the link.
                Dim Link As String = System.Text.Encoding.UTF8.GetString(Client.UploadFile(FileShareLink, ZipFile)).Trim()
                ToolStripStatusLabel1.Text = "Uploaded to " & Link
                MsgBox("Your files have been uploaded: " & Link)
                If TweetOTA.Checked Then Tweet("Download " & AppText.Text & " here: " & Link)
            End Using
        Catch ex As Exception
            Refuse("The upload failed: " & ex.Message)
        End Try
    End Sub

    Private Sub Placeholder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppText.Click, Description.Click, VersionText.Click, VendorText.Click, FileText.Click, OTALink.Click, OtherUser.Click, UrlShrinkText.Click, CustomURL.Click
        Dim Box As TextBox = CType(sender, TextBox)
        ' Clears a box only while it holds one of the placeholder texts, which Clear_Click puts
        ' back and Create treats as empty for File Name.
        If {"Application Name", "Description", "Version", "Vendor", "File Name", "Enter OTA link ending with .jad", "Other User...", "Enter your URL to shorten here...", "Custom Name"}.Contains(Box.Text) Then Box.Text = ""
    End Sub

    Private Sub SaveTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse1.Click, SaveTo.Click
        ' SaveTo is read-only while Save2Shrink is ticked, so neither the box nor Browse1 changes
        ' the folder then.
        If SaveTo.ReadOnly Then Return
        Dim Folder As String = ChooseFolder("Choose where to save your files:")
        ' On Nothing, the folder and the saved setting stay as they were.
        If Folder Is Nothing Then Return
        SaveTo.Text = Folder
        My.Settings.CaJDir = Folder.TrimEnd("\"c, "/"c) & "\"
    End Sub

    Private Sub CaJBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaJBrowse.Click
        Dim Files As String() = ChooseCodFiles()
        If Files.Length = 0 Then Return
        DragCOD.Hide()
        ' Closes off earlier drops first, so the next call sees exactly these names and sizes and
        ' pairs them one to one.
        RecordCodSizes()
        For Each FullName As String In Files
            ' The three lists grow in step, so one index gives the path, name and length of one
            ' file.
            FilePathBox.Items.Add(FullName)
            FileBox.Items.Add(Path.GetFileName(FullName))
            SizeBox.Items.Add(New FileInfo(FullName).Length)
        Next
        FileCount.Text = "Total Files: " & FileBox.Items.Count
    End Sub

    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear.Click, ClearAll.Click
        Dim All As Boolean = sender Is ClearAll
        If All Or NameBox.Checked Then AppText.Text = "Application Name"
        If All Or DescBox.Checked Then Description.Text = "Description"
        If All Or VersionBox.Checked Then VersionText.Text = "Version"
        If All Or VendorBox.Checked Then VendorText.Text = "Vendor"
        If All Or FileNameClear.Checked Then FileText.Text = "File Name"
        If All Or FilesBox.Checked Then
            FileBox.Items.Clear()
            SizeBox.Items.Clear()
            FilePathBox.Items.Clear()
            Alx2Jadbox.Items.Clear()
            ' Pairing restarts from zero along with the lists, keeping CodSizes no longer than
            ' FileBox.
            CodSizes.Clear()
            SizesRecorded = 0
            DragCOD.Show()
            FileCount.Text = ""
        End If
    End Sub

    Private Sub Save2Shrink_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save2Shrink.CheckedChanged
        ' While ticked, SaveTo mirrors OSFolder; unticking restores the saved folder or the
        ' placeholder that Create refuses.
        SaveTo.ReadOnly = Save2Shrink.Checked
        Browse1.Enabled = Not Save2Shrink.Checked
        If Save2Shrink.Checked Then
            SaveTo.Text = OSFolder.Text
        ElseIf My.Settings.CaJDir <> "" Then
            SaveTo.Text = My.Settings.CaJDir
        Else
            SaveTo.Text = "Browse for Save To folder..."
        End If
    End Sub

    Private Sub AddCODsToList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCODsToList.Click
        If AddCODsToList.Checked Then
            ' Handled on Click, after the box has toggled, so Checked already holds the new state.
            ToolStripStatusLabel1.Text = "The .cod files named in a dropped .alx/.jad will be added to the list."
        Else
            ToolStripStatusLabel1.Text = "A dropped .alx/.jad will only fill in the application's details."
        End If
    End Sub

    Private Sub ZipIt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZipIt.CheckedChanged
        ' Upload needs the zip, so dropping the zip drops the upload too.
        If Not ZipIt.Checked Then UploadIt.Checked = False
    End Sub

    Private Sub UploadIt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UploadIt.Click
        If UploadIt.Checked Then
            ' Upload ticks the zip on; unticking upload unticks the tweet, which needs the upload
            ' link.
            ZipIt.Checked = True
        Else
            TweetOTA.Checked = False
        End If
    End Sub
#End Region

#Region "OTA Downloader"
    Private Sub DownloadOTA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadOTA.Click
        If OTALink.Text = "" OrElse OTALink.Text = "Enter OTA link ending with .jad" Then
            Refuse("You must enter the OTA link of your application.")
        ElseIf OTASave.Text = "" OrElse OTASave.Text = "Browse for Save To folder..." Then
            Refuse("You must choose a folder to save your OTA to.")
        ElseIf Not OTAWorker.IsBusy Then
            My.Settings.OTADir = OTASave.Text.TrimEnd("\"c, "/"c) & "\"
            DownloadOTA.Enabled = False
            OTAWorker.RunWorkerAsync()
        End If
    End Sub

    Private Sub OTASave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OTABrowse.Click, OTASave.Click
        Dim Folder As String = ChooseFolder("Choose where to save your OTA:")
        If Folder Is Nothing Then Return
        OTASave.Text = Folder
        My.Settings.OTADir = Folder.TrimEnd("\"c, "/"c) & "\"
    End Sub
#End Region

End Class
