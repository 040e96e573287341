Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Places"
    ' Every address and install path the tool opens is kept here.
    ReadOnly Property SiteLink As String
        Get
            Return "http://" & New Uri(UpdateLink).Host & "/"
        End Get
    End Property
    Dim TweetLinkStart As String = "http://twitter.com/home?status="
    Dim FileShareLink As String = "http://fileshare.example/upload"
    ReadOnly Property ProgramFolders As String()
        Get
            Return {SystemDrive & "Program Files (x86)\", SystemDrive & "Program Files\"}
        End Get
    End Property
    Dim LoaderFilesFolder As String = "Common Files\Research In Motion\Shared\Loader Files\"
    Dim AppLoaderFolder As String = "Common Files\Research In Motion\AppLoader\"
    Dim DesktopManagerFile As String = "Research In Motion\BlackBerry Desktop\DesktopMgr.exe"

    ''' <summary>
    ''' Opens a web page or folder the way the tool opens its folders, through explorer.
    ''' </summary>
    Sub OpenPage(ByVal Address As String)
        Shell("explorer """ & Address & """", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' Tweets by opening Twitter's status page with the text filled in.
    ''' </summary>
    Sub Tweet(ByVal Text As String)
        OpenPage(TweetLinkStart & Uri.EscapeDataString(Text))
    End Sub

    ''' <summary>
    ''' The first of the Program Files folders that holds RelativePath, or Nothing.
    ''' </summary>
    Function FindInProgramFiles(ByVal RelativePath As String) As String
        For Each Folder As String In ProgramFolders
            If File.Exists(Folder & RelativePath) Or Directory.Exists(Folder & RelativePath) Then Return Folder & RelativePath
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Starts an installed program, or tells the user that it is not there.
    ''' </summary>
    Sub LaunchProgram(ByVal ProgramFile As String, ByVal ProgramName As String)
        If ProgramFile Is Nothing OrElse Not File.Exists(ProgramFile) Then
            ToolStripStatusLabel1.Text = ProgramName & " was not found on this computer."
            MsgBox(ProgramName & " was not found on this computer.")
            Return
        End If
        Dim Info As New ProcessStartInfo(ProgramFile)
        Info.UseShellExecute = False
        Process.Start(Info)
        ToolStripStatusLabel1.Text = ProgramName & " has been launched."
    End Sub

    Sub LaunchAppLoader()
        LaunchProgram(FindInProgramFiles(AppLoaderFolder & "Loader.exe"), "The Application Loader")
    End Sub
#End Region

#Region "JavaLoader"
    ''' <summary>
    ''' Runs JavaLoader on the USB phone with the given password and returns what it printed.
    ''' A non-zero exit code throws with the loader's own words.
    ''' </summary>
    Function RunJavaLoader(ByVal Password As String, ByVal Arguments As String, Optional ByVal WorkFolder As String = Nothing) As String
        Dim Info As New ProcessStartInfo("JavaLoader.exe", "-u " & QuoteArgument("-w" & Password) & " " & Arguments)
        If WorkFolder IsNot Nothing Then Info.WorkingDirectory = WorkFolder
        Info.UseShellExecute = False
        Info.CreateNoWindow = True
        Info.RedirectStandardOutput = True
        Info.RedirectStandardError = True
        Using Loader As Process = Process.Start(Info)
            Dim ErrorText As Threading.Tasks.Task(Of String) = Loader.StandardError.ReadToEndAsync()
            Dim Output As String = Loader.StandardOutput.ReadToEnd()
            Loader.WaitForExit()
            If Loader.ExitCode <> 0 Then Throw New IOException((Output & ErrorText.Result).Trim())
            Return Output
        End Using
    End Function

    ''' <summary>
    ''' Shows a JavaLoader failure on the status line and in a message.
    ''' </summary>
    Sub ReportPhoneError(ByVal ex As Exception)
        ToolStripStatusLabel1.Text = "JavaLoader: " & ex.Message
        MsgBox("JavaLoader: " & ex.Message)
    End Sub

    ''' <summary>
    ''' Reads the module list of the phone into JavaLoaderBox (names) and DataGridView1 (name,
    ''' version, size). Safe to call from a worker thread.
    ''' </summary>
    Sub ReadDeviceFiles()
        If InvokeRequired Then
            Invoke(New MethodInvoker(AddressOf ReadDeviceFiles))
            Return
        End If
        Dim Listing As String
        Try
            Listing = RunJavaLoader(DevicePass.Text, "dir")
        Catch ex As Exception
            ReportPhoneError(ex)
            Return
        End Try
        JavaLoaderBox.Items.Clear()
        DataGridView1.Rows.Clear()
        For Each Line As String In Listing.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim Fields As String() = Line.Split({" "c, vbTab}, StringSplitOptions.RemoveEmptyEntries)
            If Fields.Length < 3 Then Continue For
            JavaLoaderBox.Items.Add(Fields(0))
            DataGridView1.Rows.Add(Fields(0), Fields(1), Fields(2))
        Next
        DataGridView1.Visible = True
        JavaLoaderBox.Visible = False
        ReadCount.Text = JavaLoaderBox.Items.Count & " files"
        ToolStripStatusLabel1.Text = JavaLoaderBox.Items.Count & " files read from your device."
    End Sub
#End Region

#Region "Shrink helpers"
    ''' <summary>
    ''' Counts the files of the OS's Java folder (RemovedFiles and ChangedFiles, its subfolders,
    ''' left out) and shows their size before (False) or after (True) a shrink. Safe to call from a
    ''' worker thread.
    ''' </summary>
    Sub GetFolderSize(ByVal FolderPath As String, ByVal After As Boolean)
        If InvokeRequired Then
            Invoke(New Action(Of String, Boolean)(AddressOf GetFolderSize), FolderPath, After)
            Return
        End If
        Dim Total As Long = 0
        Dim Count As Integer = 0
        If Directory.Exists(FolderPath) Then
            For Each FileName As String In Directory.GetFiles(FolderPath)
                Total += New FileInfo(FileName).Length
                Count += 1
            Next
        End If
        Dim SizeText As String = FormatSize(Total)
        If After Then
            JavaSizeShrunk.Text = SizeText
            AfterFiles.Text = Count.ToString()
            ShrinkTotal.Text = FormatSize(BeforeSize - Total)
            My.Settings.TweetShrunkSize = SizeText
        Else
            BeforeSize = Total
            JavaSize.Text = SizeText
            BeforeFiles.Text = Count.ToString()
            My.Settings.TweetSize = SizeText
        End If
    End Sub

    Dim BeforeSize As Long

    Shared Function FormatSize(ByVal Bytes As Long) As String
        Return (Bytes / 1048576).ToString("0.00") & " MB"
    End Function

    ''' <summary>
    ''' Deletes vendor.xml from the Application Loader's folder so that the loader accepts any OS.
    ''' Safe to call from a worker thread.
    ''' </summary>
    Sub DeleteVendorXml()
        If InvokeRequired Then
            Invoke(New MethodInvoker(AddressOf DeleteVendorXml))
            Return
        End If
        Dim Deleted As Boolean = False
        For Each Folder As String In ProgramFolders
            If File.Exists(Folder & AppLoaderFolder & "vendor.xml") Then
                File.Delete(Folder & AppLoaderFolder & "vendor.xml")
                Deleted = True
            End If
        Next
        If Deleted Then
            ToolStripStatusLabel1.Text = "vendor.xml has been deleted."
        Else
            ToolStripStatusLabel1.Text = "No vendor.xml to delete."
        End If
    End Sub

    ''' <summary>
    ''' Writes IxveRenSettings.ini anew with one WriteSettingsFile block.
    ''' </summary>
    Sub SaveSettingsToFile()
        Dim SettingsFile As String = My.Computer.FileSystem.CurrentDirectory & "\IxveRenSettings.ini"
        If File.Exists(SettingsFile) Then File.Delete(SettingsFile)
        WriteSettingsFile()
        ToolStripStatusLabel1.Text = "Shrink settings have been saved to IxveRenSettings.ini."
        MsgBox("Shrink settings have been saved to IxveRenSettings.ini.")
    End Sub

    ''' <summary>
    ''' Lets the user pick a settings file and loads it.
    ''' </summary>
    Sub BrowseSettings()
        OpenFileDialog1.Filter = "Settings Files (*.ini)|*.ini"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Multiselect = False
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            LoadSettings(OpenFileDialog1.FileName)
        Else
            ToolStripStatusLabel1.Text = "No settings file chosen."
        End If
    End Sub

    ''' <summary>
    ''' Reads a list file of the tool's site, one "model=version" a line, and shows the newest
    ''' version it names for Model.
    ''' </summary>
    Sub GrabLatest(ByVal Model As Integer, ByVal ListFile As String)
        Dim List As String
        Try
            Using Client As New Net.WebClient()
                List = Client.DownloadString(SiteLink & ListFile)
            End Using
        Catch ex As Exception
            ToolStripStatusLabel1.Text = "Unable to reach the site: " & ex.Message
            MsgBox("Unable to reach the site: " & ex.Message)
            Return
        End Try
        Dim Newest As String = Nothing
        For Each Line As String In List.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim Parts As String() = Line.Split("="c)
            If Parts.Length = 2 AndAlso Parts(0).Trim() = Model.ToString() Then
                If Newest Is Nothing OrElse CompareVersions(Parts(1).Trim(), Newest) > 0 Then Newest = Parts(1).Trim()
            End If
        Next
        If Newest Is Nothing Then
            ToolStripStatusLabel1.Text = "No release found for the " & Model & "."
            MsgBox("No release found for the " & Model & ".")
        Else
            ToolStripStatusLabel1.Text = "The latest release for the " & Model & " is " & Newest & "."
            MsgBox("The latest release for the " & Model & " is " & Newest & ".")
        End If
    End Sub

    ''' <summary>
    ''' Compares dotted version numbers part by part; text around the numbers is ignored.
    ''' </summary>
    Shared Function CompareVersions(ByVal First As String, ByVal Second As String) As Integer
        Dim A As String() = System.Text.RegularExpressions.Regex.Replace(First, "[^0-9.]", "").Split("."c)
        Dim B As String() = System.Text.RegularExpressions.Regex.Replace(Second, "[^0-9.]", "").Split("."c)
        For i As Integer = 0 To Math.Max(A.Length, B.Length) - 1
            Dim x As Integer = If(i < A.Length AndAlso A(i) <> "", CInt(A(i)), 0)
            Dim y As Integer = If(i < B.Length AndAlso B(i) <> "", CInt(B(i)), 0)
            If x <> y Then Return x.CompareTo(y)
        Next
        Return 0
    End Function
#End Region

End Class
