' Handles file drops onto the form and two small UI handlers: a latest-OS lookup button and a
' per-tab Enter-key mapping. The extension of the first dropped path picks one branch for the
' whole drop. Dropped .cod files add their names to FileBox and their byte lengths to SizeBox.
' Dropped .alx and .jad files fill AppText, Description, VersionText and VendorText, and when
' AddCODsToList is checked they also add COD entries to FileBox. FileBox_DragDrop and
' DragCOD_DragDrop share this branching with small differences, and both run only after a
' DragEnter handler has accepted the file list.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the chosen model in the status bar, then compares the selection with each listed entry
    ''' in turn and calls GrabLatest with that model's number and the shared file name LatestOS.txt.
    ''' Each If stands alone, so a match does not stop the later checks. A selection that matches no
    ''' entry changes only the status text.
    ''' </summary>
    Private Sub FindLatestOS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindLatestOS.Click
        ToolStripStatusLabel1.Text = "Checking for Latest " & DeviceComboBox.SelectedItem & " Operating System..."
        If DeviceComboBox.SelectedItem Is "9800 (Torch)" Then GrabLatest(9800, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9780 (Bold)" Then GrabLatest(9780, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9700 (Bold)" Then GrabLatest(9700, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9670 (Style)" Then GrabLatest(9670, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9650 (Bold)" Then GrabLatest(9650, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9630 (Tour)" Then GrabLatest(9630, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9550 (Storm 2)" Then GrabLatest(9550, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9530 (Storm)" Then GrabLatest(9530, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9520 (Storm 2)" Then GrabLatest(9520, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9500 (Storm)" Then GrabLatest(9500, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9330 (Curve 3G)" Then GrabLatest(9330, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9300 (Curve 3G)" Then GrabLatest(9300, "LatestOS.txt")
        ' The combined 9100/9105 entry is looked up under the number 9105 alone.
        If DeviceComboBox.SelectedItem Is "9100/9105 (Pearl 3G)" Then GrabLatest(9105, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "9000 (Bold)" Then GrabLatest(9000, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "8900 (Curve)" Then GrabLatest(8900, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "8530 (Gemini)" Then GrabLatest(8530, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "8520 (Gemini)" Then GrabLatest(8520, "LatestOS.txt")
        If DeviceComboBox.SelectedItem Is "8330 (Curve)" Then GrabLatest(8330, "LatestOS.txt")
    End Sub

    ''' <summary>
    ''' Makes Enter press the action button of the current tab. On tab 0, or any index above 4,
    ''' AcceptButton keeps whatever it was last set to.
    ''' </summary>
    Public Sub M_OnKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If TabControl1.SelectedIndex = 1 Then
            AcceptButton = Shrink
        ElseIf TabControl1.SelectedIndex = 2 Then
            AcceptButton = Create
        ElseIf TabControl1.SelectedIndex = 3 Then
            AcceptButton = DownloadOTA
        ElseIf TabControl1.SelectedIndex = 4 Then
            AcceptButton = BuildHybrid
        End If
    End Sub

    ''' <summary>
    ''' Accepting the drag here is what lets FileBox_DragDrop run. Data without a file list leaves
    ''' Effect at None, so the drop is refused.
    ''' </summary>
    Public Sub FileBox_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FileBox.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    ''' <summary>
    ''' Sorts a file drop by the extension of its first path. .cod files are listed for the install,
    ''' .alx and .jad files fill the app info fields and may list their COD files, and any other
    ''' extension only shows a message. Because only the first path is checked, a mixed drop is
    ''' handled as if every file had that extension.
    ''' </summary>
    Public Sub FileBox_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles FileBox.DragDrop
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            Dim CodFiles() As String
            ' GetData returns the dropped paths as a String array, and index 0 is the first one.
            ' FileInfo only parses the path here to read its extension, and the file does not have
            ' to exist.
            Dim FirstFile As New System.IO.FileInfo(CType(e.Data.GetData(DataFormats.FileDrop), String())(0))
            Dim CodIndex As Integer

            ' cod dragdrop
            If FirstFile.Extension = ".cod" Then
                e.Effect = DragDropEffects.All

                CodFiles = e.Data.GetData(DataFormats.FileDrop)

                DragCOD.Hide()

                ' FilePathBox and Alx2Jadbox are emptied once per drop, but FileBox and SizeBox
                ' are not. A second .cod drop therefore appends to the earlier rows, while
                ' FilePathBox holds only this drop's paths.
                FilePathBox.Items.Clear()

                Alx2Jadbox.Items.Clear()

                ' Each path adds one row to FilePathBox, FileBox and SizeBox. For example,
                ' C:\apps\a.cod of 2048 bytes adds the full path, then a.cod, then 2048.
                For CodIndex = 0 To CodFiles.Length - 1
                    Dim CodName As String = IO.Path.GetFileName(CodFiles(CodIndex))
                    Dim fi As System.IO.FileInfo
                    fi = My.Computer.FileSystem.GetFileInfo(CodFiles(CodIndex))

                    FilePathBox.Items.Add(CodFiles(CodIndex))

                    ' Detecting Status Output
                    ToolStripStatusLabel1.Text = CodName & " is being added to the file list..."

                    ' Add each file to the filebox for install creator
                    FileBox.Items.Add(CodName)

                    ToolStripStatusLabel1.Text = "Detecting size of " & CodName & "..."
                    SizeBox.Items.Add(fi.Length)

                    ' Uses the full item count of FileBox, so the total includes rows from earlier
                    ' drops.
                    FileCount.Text = "Total Files: " & FileBox.Items.Count

                    ToolStripStatusLabel1.Text = WelcomeText
                Next
            ElseIf FirstFile.Extension = ".alx" Then
                e.Effect = DragDropEffects.All

                Dim AlxFiles() As String
                AlxFiles = e.Data.GetData(DataFormats.FileDrop)

                Dim AlxIndex As Integer
                ' Each .alx file resets the four info fields and both helper lists first. After a
                ' multi-file drop the fields show only the last file, while FileBox keeps the COD
                ' names found in all of them.
                For AlxIndex = 0 To AlxFiles.Length - 1
                    FilePathBox.Items.Clear()
                    Alx2Jadbox.Items.Clear()
                    AppText.Text = ""
                    Description.Text = ""
                    VersionText.Text = ""
                    VendorText.Text = ""

                    Dim AlxName As String = IO.Path.GetFileName(AlxFiles(AlxIndex))

                    ' Add each file to the filebox for install creator
                    ToolStripStatusLabel1.Text = AlxName & "'s info being input for you..."
                    FilePathBox.Items.Add(AlxFiles(AlxIndex))

                    Dim reader As New Xml.XmlTextReader(AlxFiles(AlxIndex))
                    ' With no resolver, the reader does not fetch external DTDs or entities that
                    ' the file refers to.
                    reader.XmlResolver = Nothing

                    ' Walks every node in document order. Only Text nodes are kept, trimmed, in
                    ' Alx2Jadbox, and every other node type is passed over.
                    While reader.Read() = True

                        Select Case reader.NodeType
                            Case Xml.XmlNodeType.Element
                                If reader.HasAttributes = True Then
                                End If

                            Case Xml.XmlNodeType.Text
                                Alx2Jadbox.Items.Add(reader.Value.Trim)

                            Case Xml.XmlNodeType.CDATA

                            Case Xml.XmlNodeType.EntityReference

                            Case Xml.XmlNodeType.Entity

                            Case Xml.XmlNodeType.ProcessingInstruction

                            Case Xml.XmlNodeType.Comment

                            Case Xml.XmlNodeType.Document

                            Case Xml.XmlNodeType.DocumentType

                            Case Xml.XmlNodeType.DocumentFragment

                            Case Xml.XmlNodeType.Notation

                            Case Xml.XmlNodeType.Whitespace

                            Case Xml.XmlNodeType.SignificantWhitespace

                            Case Xml.XmlNodeType.EndElement

                        End Select
                    End While
                    reader.Close()

                    ' Maps the first four text nodes, in document order, to name, description,
                    ' version and vendor. The file needs at least four text nodes, because reading
                    ' a missing index of the item collection throws.
                    AppText.Text = Alx2Jadbox.Items.Item(0)
                    Description.Text = Alx2Jadbox.Items.Item(1)
                    VersionText.Text = Alx2Jadbox.Items.Item(2)
                    VendorText.Text = Alx2Jadbox.Items.Item(3)
                    ' FilePathBox is cleared again once the info is read, so an .alx drop leaves
                    ' no path in it.
                    FilePathBox.Items.Clear()

                    ' Reads the same file again as plain lines to find COD entries, because the
                    ' XML pass kept only text values.
                    Dim lines As String() = System.IO.File.ReadAllLines(AlxFiles(AlxIndex))

                    For Each line As String In lines
                        If (AddCODsToList.Checked = True) Then
                            ' Any line containing .cod counts as a COD entry. The name is taken by
                            ' removing the files and fileset tags and the leading whitespace, so "
                            ' <files>b.cod</files>" gives "b.cod".
                            If line.Contains(".cod") Then
                                DragCOD.Hide()
                                Dim CodName As String = line.Replace("<files>", "").Replace("</files>", "").Replace("</fileset>", "").TrimStart

                                ToolStripStatusLabel1.Text = CodName & " is being added to the file list..."
                                FileBox.Items.Add(CodName)

                                FileCount.Text = "Total Files: " & FileBox.Items.Count

                                ToolStripStatusLabel1.Text = WelcomeText
                            End If
                        End If
                    Next

                    ToolStripStatusLabel1.Text = WelcomeText
                Next

            ElseIf FirstFile.Extension = ".jad" Then
                e.Effect = DragDropEffects.All

                Dim JadFiles() As String
                JadFiles = e.Data.GetData(DataFormats.FileDrop)

                Dim JadIndex As Integer
                ' Unlike the .alx branch, FilePathBox is not cleared per file, so every dropped
                ' .jad path stays listed. The four info fields are reset per file, so the last
                ' file's values remain.
                For JadIndex = 0 To JadFiles.Length - 1
                    AppText.Text = ""
                    Description.Text = ""
                    VersionText.Text = ""
                    VendorText.Text = ""

                    Dim JadName As String = IO.Path.GetFileName(JadFiles(JadIndex))

                    ' Add each file to the filebox for install creator
                    ToolStripStatusLabel1.Text = JadName & "'s info being input for you..."
                    FilePathBox.Items.Add(JadFiles(JadIndex))

                    Dim lines As String() = System.IO.File.ReadAllLines(JadFiles(JadIndex))

                    For Each line As String In lines

                        ' The text after the colon and one space is appended, not assigned, so a
                        ' key repeated in one file concatenates its values. A key written without
                        ' that space keeps the whole line, so "MIDlet-Version:1.0" adds
                        ' "MIDlet-Version:1.0".
                        If line.StartsWith("MIDlet-Name:") Then
                            AppText.Text = AppText.Text & Replace(line, "MIDlet-Name: ", "")
                        End If
                        If line.StartsWith("MIDlet-Description:") Then
                            Description.Text = Description.Text & Replace(line, "MIDlet-Description: ", "")
                        End If
                        If line.StartsWith("MIDlet-Version:") Then
                            VersionText.Text = VersionText.Text & Replace(line, "MIDlet-Version: ", "")
                        End If
                        If line.StartsWith("MIDlet-Vendor:") Then
                            VendorText.Text = VendorText.Text & Replace(line, "MIDlet-Vendor: ", "")
                        End If
                        If (AddCODsToList.Checked = True) Then
                            If line.StartsWith("RIM-COD-Size-") Then
                                line = line.Replace("RIM-COD-Size-", "")
                                line = line.TrimStart
                                Dim Number As Integer
                                ' Strips the index and colon left after the prefix, trying each
                                ' index from 1 to 99. "RIM-COD-Size-2: 4096" becomes "2: 4096"; at
                                ' Number 2 it starts with "2", so "2: " is removed, leaving
                                ' "4096". Number & Number builds a doubled pattern, so at Number 1
                                ' "11: " is already removed for index 11.
                                For Number = 1 To 99
                                    line = line.Replace(Number & Number & ": ", "")
                                    If line.StartsWith(CStr(Number)) Then
                                        line = line.Replace(Number & ": ", "")
                                    End If
                                Next
                                ' SizeBox receives the size as text here, whereas the .cod branch
                                ' adds the numeric FileInfo.Length.
                                SizeBox.Items.Add(line)
                            End If
                            If line.StartsWith("RIM-COD-URL-") Then
                                line = line.Replace("RIM-COD-URL-", "")
                                line = line.TrimStart
                                Dim Number As Integer
                                ' Same stripping as for sizes, but starting at 0. "RIM-COD-URL-10:
                                ' app-10.cod" becomes "10: app-10.cod". Number 1 leaves it alone
                                ' because it holds no "1: ", and at Number 10 "10: " is removed,
                                ' giving "app-10.cod".
                                For Number = 0 To 99
                                    line = line.Replace(Number & Number & ": ", "")
                                    If line.StartsWith(CStr(Number)) Then
                                        line = line.Replace(Number & ": ", "")
                                    End If
                                Next
                                DragCOD.Hide()

                                ToolStripStatusLabel1.Text = line & " is being added to the file list..."
                                ' The stripped value is added to FileBox as the COD entry. SizeBox
                                ' gets rows only from the size lines, not from here.
                                FileBox.Items.Add(line)

                                FileCount.Text = "Total Files: " & FileBox.Items.Count

                                ToolStripStatusLabel1.Text = WelcomeText
                            End If
                        End If
                    Next

                Next

                ToolStripStatusLabel1.Text = WelcomeText
            Else
                ' Reached when the first path is not .cod, .alx or .jad, and nothing is added to
                ' any list.
                MsgBox("Files must be .cod to create an Install OR an .alx/.jad to auto-enter the info!")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same acceptance rule as FileBox_DragEnter, for drops onto the DragCOD control.
    ''' </summary>
    Public Sub DragCOD_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DragCOD.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    ''' <summary>
    ''' Mirrors FileBox_DragDrop for drops onto DragCOD, with three differences. The .cod branch
    ''' neither clears nor fills FilePathBox. ALX text nodes are stored untrimmed. The .alx branch
    ''' also scans each line for MIDlet- keys and appends any it finds after the values taken from
    ''' the XML.
    ''' </summary>
    Public Sub DragCOD_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles DragCOD.DragDrop
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            Dim CodFiles() As String
            Dim FirstFile As New System.IO.FileInfo(CType(e.Data.GetData(DataFormats.FileDrop), String())(0))
            Dim CodIndex As Integer

            ' cod dragdrop
            If FirstFile.Extension = ".cod" Then
                e.Effect = DragDropEffects.All

                CodFiles = e.Data.GetData(DataFormats.FileDrop)

                ' DragCOD hides itself as soon as .cod files are accepted, so it takes no further
                ' drops until it is shown again.
                DragCOD.Hide()

                For CodIndex = 0 To CodFiles.Length - 1
                    Dim CodName As String = IO.Path.GetFileName(CodFiles(CodIndex))
                    Dim fi As System.IO.FileInfo
                    fi = My.Computer.FileSystem.GetFileInfo(CodFiles(CodIndex))

                    ' Add each file to the filebox for install creator
                    ToolStripStatusLabel1.Text = CodName & " is being added to the file list..."
                    FileBox.Items.Add(CodName)

                    ToolStripStatusLabel1.Text = "Detecting size of " & CodName & "..."
                    ' Adds the byte length as a number, one row for each name added to FileBox
                    ' just above.
                    SizeBox.Items.Add(fi.Length)

                    ' Counts only the files of this drop (CodIndex is zero-based), not the rows
                    ' already in FileBox.
                    FileCount.Text = "Total Files: " & CodIndex + 1

                    ToolStripStatusLabel1.Text = WelcomeText
                Next
            ElseIf FirstFile.Extension = ".alx" Then
                e.Effect = DragDropEffects.All

                Dim AlxFiles() As String
                AlxFiles = e.Data.GetData(DataFormats.FileDrop)


                Dim AlxIndex As Integer
                For AlxIndex = 0 To AlxFiles.Length - 1
                    FilePathBox.Items.Clear()
                    Alx2Jadbox.Items.Clear()
                    AppText.Text = ""
                    Description.Text = ""
                    VersionText.Text = ""
                    VendorText.Text = ""

                    Dim AlxName As String = IO.Path.GetFileName(AlxFiles(AlxIndex))

                    ' Add each file to the filebox for install creator
                    ToolStripStatusLabel1.Text = AlxName & "'s info being input for you..."
                    FilePathBox.Items.Add(AlxFiles(AlxIndex))

                    Dim reader As New Xml.XmlTextReader(AlxFiles(AlxIndex))
                    reader.XmlResolver = Nothing

                    While reader.Read() = True

                        Select Case reader.NodeType
                            Case Xml.XmlNodeType.Element
                                If reader.HasAttributes = True Then
                                End If

                            Case Xml.XmlNodeType.Text
                                ' Text is kept untrimmed here, so whitespace around an element's
                                ' text stays in the fields filled below.
                                Alx2Jadbox.Items.Add(reader.Value)

                            Case Xml.XmlNodeType.CDATA

                            Case Xml.XmlNodeType.EntityReference

                            Case Xml.XmlNodeType.Entity

                            Case Xml.XmlNodeType.ProcessingInstruction

                            Case Xml.XmlNodeType.Comment

                            Case Xml.XmlNodeType.Document

                            Case Xml.XmlNodeType.DocumentType

                            Case Xml.XmlNodeType.DocumentFragment

                            Case Xml.XmlNodeType.Notation

                            Case Xml.XmlNodeType.Whitespace

                            Case Xml.XmlNodeType.SignificantWhitespace

                            Case Xml.XmlNodeType.EndElement

                        End Select
                    End While
                    reader.Close()

                    ' Needs at least four text nodes, as in the FileBox handler. Their document
                    ' order decides which field each one fills.
                    AppText.Text = Alx2Jadbox.Items.Item(0)
                    Description.Text = Alx2Jadbox.Items.Item(1)
                    VersionText.Text = Alx2Jadbox.Items.Item(2)
                    VendorText.Text = Alx2Jadbox.Items.Item(3)
                    FilePathBox.Items.Clear()

                    Dim lines As String() = System.IO.File.ReadAllLines(AlxFiles(AlxIndex))

                    For Each line As String In lines
                        ' Any MIDlet- key in the .alx text is appended to the value already taken
                        ' from the XML. A name given both ways therefore appears twice in AppText.
                        If line.StartsWith("MIDlet-Name:") Then
                            AppText.Text = AppText.Text & Replace(line, "MIDlet-Name: ", "")
                        End If
                        If line.StartsWith("MIDlet-Description:") Then
                            Description.Text = Description.Text & Replace(line, "MIDlet-Description: ", "")
                        End If
                        If line.StartsWith("MIDlet-Version:") Then
                            VersionText.Text = VersionText.Text & Replace(line, "MIDlet-Version: ", "")
                        End If
                        If line.StartsWith("MIDlet-Vendor:") Then
                            VendorText.Text = VendorText.Text & Replace(line, "MIDlet-Vendor: ", "")
                        End If
                        If (AddCODsToList.Checked = True) Then
                            If line.Contains(".cod") Then
                                DragCOD.Hide()
                                ' Strips the wrapping tags and the leading indent. For example
                                ' "<files>a.cod</fileset>" becomes "a.cod".
                                Dim CodName As String = line.Replace("<files>", "").Replace("</files>", "").Replace("</fileset>", "").TrimStart

                                ToolStripStatusLabel1.Text = CodName & " is being added to the file list..."
                                FileBox.Items.Add(CodName)

                                FileCount.Text = "Total Files: " & FileBox.Items.Count

                                ToolStripStatusLabel1.Text = WelcomeText
                            End If
                        End If
                    Next

                    ToolStripStatusLabel1.Text = WelcomeText
                Next

            ElseIf FirstFile.Extension = ".jad" Then
                e.Effect = DragDropEffects.All

                Dim JadFiles() As String
                JadFiles = e.Data.GetData(DataFormats.FileDrop)

                Dim JadIndex As Integer
                ' Same per-file handling as the FileBox .jad branch: fields are reset, the path
                ' stays in FilePathBox, and keys are appended.
                For JadIndex = 0 To JadFiles.Length - 1
                    AppText.Text = ""
                    Description.Text = ""
                    VersionText.Text = ""
                    VendorText.Text = ""

                    Dim JadName As String = IO.Path.GetFileName(JadFiles(JadIndex))

                    ' Add each file to the filebox for install creator
                    ToolStripStatusLabel1.Text = JadName & "'s info being input for you..."
                    FilePathBox.Items.Add(JadFiles(JadIndex))

                    Dim lines As String() = System.IO.File.ReadAllLines(JadFiles(JadIndex))

                    For Each line As String In lines

                        If line.StartsWith("MIDlet-Name:") Then
                            AppText.Text = AppText.Text & Replace(line, "MIDlet-Name: ", "")
                        End If
                        If line.StartsWith("MIDlet-Description:") Then
                            Description.Text = Description.Text & Replace(line, "MIDlet-Description: ", "")
                        End If
                        If line.StartsWith("MIDlet-Version:") Then
                            VersionText.Text = VersionText.Text & Replace(line, "MIDlet-Version: ", "")
                        End If
                        If line.StartsWith("MIDlet-Vendor:") Then
                            VendorText.Text = VendorText.Text & Replace(line, "MIDlet-Vendor: ", "")
                        End If
                        If (AddCODsToList.Checked = True) Then
                            If line.StartsWith("RIM-COD-Size-") Then
                                line = line.Replace("RIM-COD-Size-", "")
                                line = line.TrimStart
                                Dim Number As Integer
                                ' As in the FileBox handler, "RIM-COD-Size-11: 900" becomes "11:
                                ' 900". At Number 1 the doubled pattern "11: " removes the index,
                                ' leaving "900", and later numbers find no "N: " to remove.
                                For Number = 1 To 99
                                    line = line.Replace(Number & Number & ": ", "")
                                    If line.StartsWith(CStr(Number)) Then
                                        line = line.Replace(Number & ": ", "")
                                    End If
                                Next
                                SizeBox.Items.Add(line)
                            End If
                            If line.StartsWith("RIM-COD-URL-") Then
                                line = line.Replace("RIM-COD-URL-", "")
                                line = line.TrimStart
                                Dim Number As Integer
                                ' The loop starts at 0 here, so index 0 is stripped the same way,
                                ' for example "0: a.cod" becomes "a.cod".
                                For Number = 0 To 99
                                    line = line.Replace(Number & Number & ": ", "")
                                    If line.StartsWith(CStr(Number)) Then
                                        line = line.Replace(Number & ": ", "")
                                    End If
                                Next
                                DragCOD.Hide()
                                ToolStripStatusLabel1.Text = line & " is being added to the file list..."
                                FileBox.Items.Add(line)

                                ' Counts all rows in FileBox, unlike the .cod branch of this
                                ' handler, which counts only the current drop.
                                FileCount.Text = "Total Files: " & FileBox.Items.Count

                                ToolStripStatusLabel1.Text = WelcomeText
                            End If
                        End If
                    Next

                Next

                ToolStripStatusLabel1.Text = WelcomeText
            Else
                MsgBox("Files must be .cod to create an Install OR an .alx/.jad to auto enter the info!")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets files be dragged over JavaLoaderBox, DataGridView1 and the PlayBook's DragDropBar. Other
    ''' data leaves Effect at None.
    ''' </summary>
    Public Sub JavaLoaderBoxDragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles JavaLoaderBox.DragEnter, DataGridView1.DragEnter, DragDropBar.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
End Class
