''' <summary>
''' Tests the OS shrinking tools of the main window against an OS folder built inside the World's
''' drive. The constructor creates that folder's files plus an AppLoader vendor.xml. OpenOnOS
''' rescans and selects the folder, which sets the install folder setting, and ShrinkAndWait clicks
''' Shrink and blocks until ShrinkOSWorker completes. Tests then read the Java folder, its
''' RemovedFiles subfolder, the form's counters and the recorded message texts. Live shrink tests
''' work on the phone state's modules folder instead, while the last tests use the web server and
''' the launch log set up by World.
''' </summary>
Public Class ShrinkTests
    ''' <summary>
    ''' Must match the folder created in the constructor exactly, because the form lists and selects
    ''' it by this name.
    ''' </summary>
    Const OSName As String = "v6.0.0.600 (9800)"
    Private ReadOnly W As New World()
    ''' <summary>
    ''' W is initialized first, since instance field initializers run in declaration order.
    ''' </summary>
    Private ReadOnly OS As String = Path.Combine(W.Drive, World.Rim, "Shared/Loader Files", OSName)

    ''' <summary>
    ''' The files exist before any form starts, so the form's first folder scan already finds them.
    ''' There are four .cod files under Java and one .alx at the OS folder's top level.
    ''' </summary>
    Sub New()
        For Each Name As String In {"Java/net_rim_font_arial.cod", "Java/net_rim_font_arial_1.cod", "Java/net_rim_bb_camera.cod", "Java/keep.cod", "net_rim_bb_maps.alx"}
            ' Put takes paths relative to the World root, hence the leading "drive" segment that
            ' places files under W.Drive.
            W.Put(Path.Combine("drive", World.Rim, "Shared/Loader Files", OSName, Name))
        Next
        W.Put(Path.Combine("drive", World.Rim, "AppLoader/vendor.xml"))
    End Sub

    ''' <summary>
    ''' The rescan has to come first, because a ComboBox ignores a SelectedItem that is not among
    ''' its items.
    ''' </summary>
    Private Function OpenOnOS(ByVal Main As IxveRen.Form1) As IxveRen.Form1
        Main.RefreshFolders.PerformClick()
        Main.OSFolderBox.SelectedItem = OSName
        Main.TabControl1.SelectedTab = Main.ShrinkTab
        Return Main
    End Function

    ''' <summary>
    ''' Completes hooks RunWorkerCompleted before clicking, so a worker that finishes quickly is not
    ''' missed.
    ''' </summary>
    Private Sub ShrinkAndWait(ByVal Main As IxveRen.Form1)
        Completes(Main.ShrinkOSWorker, AddressOf Main.Shrink.PerformClick)
    End Sub

    ''' <summary>
    ''' Before any selection the list holds a placeholder and the one OS folder. Selecting the
    ''' folder stores its full path in InstallDir, proved by finding keep.cod through that path, and
    ''' stores its name in OSFolderBox.
    ''' </summary>
    <Fact>
    Public Sub ChoosingAnOSFolderFromTheListSetsTheInstallFolder()
        Using Main As IxveRen.Form1 = StartForm()
            Assert.Equal({"Current OS Folder", OSName}, Main.OSFolderBox.Items.Cast(Of String)().ToArray())
            Assert.Equal(Application.StartupPath, Main.OSFolder.Text)
            OpenOnOS(Main)
            Assert.True(File.Exists(IxveRen.My.MySettings.Default.InstallDir & "\Java\keep.cod"))
            Assert.Equal(OSName, IxveRen.My.MySettings.Default.OSFolderBox)
        End Using
    End Sub

    <Fact>
    Public Sub ShrinkMovesExactlyTheTickedFilesAndFillsTheStats()
        Using Main As IxveRen.Form1 = OpenOnOS(StartForm()), Answers As New Dialogs()
            ' Added after the form's scan and left in place even though Chinese is ticked.
            W.Put(Path.Combine("drive", World.Rim, "Shared/Loader Files", OSName, "Java/net_rim_tid_dynamic_transcoding_data_CP1255.cod"))
            Main.Arial.Checked = True
            Main.Maps.Checked = True
            Main.Chinese.Checked = True
            ' The worker hands the shrink info, the OS folder and the status line to the window's thread.
            Dim OffThread As List(Of String) = OffThreadWrites(Main, Main.JavaSize, Main.OSFolder)
            ShrinkAndWait(Main)
            Assert.Empty(OffThread)
            ' The .alx moved from the OS folder's top level lands in Java/RemovedFiles next to the
            ' two Arial fonts.
            Assert.Equal({"keep.cod", "net_rim_bb_camera.cod", "net_rim_tid_dynamic_transcoding_data_CP1255.cod"}, Directory.GetFiles(Path.Combine(OS, "Java")).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
            Assert.Equal({"net_rim_bb_maps.alx", "net_rim_font_arial.cod", "net_rim_font_arial_1.cod"}, Directory.GetFiles(Path.Combine(OS, "Java/RemovedFiles")).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
            ' This counts Java's .cod files. Before: both Arial files, camera, keep and CP1255
            ' make 5. After: camera, keep and CP1255 make 3.
            Assert.Equal("5", Main.BeforeFiles.Text)
            Assert.Equal("3", Main.AfterFiles.Text)
            Assert.False(File.Exists(Path.Combine(W.Drive, World.Rim, "AppLoader/vendor.xml")))
            Assert.Contains("Your OS has been shrunk!", Answers.Texts)
        End Using
    End Sub

    ''' <summary>
    ''' Put back restores the two fonts to Java, giving four files again, and the .alx to the OS
    ''' folder's top level. RemovedFiles is left in place but empty.
    ''' </summary>
    <Fact>
    Public Sub PutItBackReturnsEveryRemovedFileWhereItCameFrom()
        Using Main As IxveRen.Form1 = OpenOnOS(StartForm()), Answers As New Dialogs()
            Main.Putitback.PerformClick()
            Assert.Equal("There is nothing to put back.", Answers.Texts.Last())
            Main.Arial.Checked = True
            Main.Maps.Checked = True
            ShrinkAndWait(Main)
            Main.Putitback.PerformClick()
            Assert.Equal(4, Directory.GetFiles(Path.Combine(OS, "Java")).Length)
            Assert.True(File.Exists(Path.Combine(OS, "net_rim_bb_maps.alx")))
            Assert.Empty(Directory.GetFiles(Path.Combine(OS, "Java/RemovedFiles")))
        End Using
    End Sub

    ''' <summary>
    ''' The custom list moves keep.cod although no box is ticked, and the unknown missing.cod does
    ''' not stop the worker from completing. Files not named, such as the camera .cod, stay in Java.
    ''' </summary>
    <Fact>
    Public Sub TheCustomListMovesTheNamedFilesOfTheOSFolder()
        Using Main As IxveRen.Form1 = OpenOnOS(StartForm()), Answers As New Dialogs()
            Main.CustomShrink.PerformClick()
            Assert.True(Main.CustomGroupBox.Visible)
            Main.CustomShrinkBox.Text = "keep.cod" & vbLf & "missing.cod"
            Main.CustomShrinkOK.PerformClick()
            ShrinkAndWait(Main)
            Assert.True(File.Exists(Path.Combine(OS, "Java/RemovedFiles/keep.cod")))
            Assert.True(File.Exists(Path.Combine(OS, "Java/net_rim_bb_camera.cod")))
        End Using
    End Sub

    ''' <summary>
    ''' Saving twice still leaves one Swedish line, so saving rewrites the file instead of appending
    ''' to it. Loading restores the four saved ticks, clears the unsaved Polish and brings back the
    ''' advanced options, which shows as Advanced being visible.
    ''' </summary>
    <Fact>
    Public Sub SavedSettingsLoadBackAsTheyWere()
        Using Main As IxveRen.Form1 = OpenOnOS(StartForm()), Answers As New Dialogs()
            Main.Swedish.Checked = True
            Main.DoDCerts.Checked = True
            Main.SuretypeT12.Checked = True
            Main.Podcasts.Checked = True
            Main.ShowAdvancedShrinkOptionsToolStripMenuItem.Checked = True
            Main.SaveShrink.PerformClick()
            Main.SaveShrink.PerformClick()
            Assert.Single(File.ReadAllLines("IxveRenSettings.ini").Where(Function(l) l = "Swedish"))
            For Each Box As CheckBox In {Main.Swedish, Main.DoDCerts, Main.SuretypeT12, Main.Podcasts}
                Box.Checked = False
            Next
            Main.Polish.Checked = True
            Main.ShowAdvancedShrinkOptionsToolStripMenuItem.Checked = False
            Main.LoadShrink.PerformClick()
            Assert.True(Main.Swedish.Checked And Main.DoDCerts.Checked And Main.SuretypeT12.Checked And Main.Podcasts.Checked)
            Assert.False(Main.Polish.Checked)
            Assert.True(Main.Advanced.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LiveShrinkErasesTheTickedModulesFromThePhone()
        File.WriteAllText(Path.Combine(W.Phone, "modules/net_rim_bb_camera.cod"), "cam")
        File.WriteAllText(Path.Combine(W.Phone, "modules/other.cod"), "other")
        ' Dialogs(Yes) answers the confirmation box with Yes, after which only the ticked camera
        ' module is erased from the phone's modules folder.
        Using Main As IxveRen.Form1 = OpenOnOS(StartForm()), Answers As New Dialogs(DialogResult.Yes)
            Main.OTTCamera.Checked = True
            Dim OffThread As List(Of String) = OffThreadWrites(Main)
            Main.LiveShrink.PerformClick()
            ' Waits for both the worker to finish and the file to be gone before any assertion.
            WaitFor(Function() Not Main.LiveShrinkWorker.IsBusy AndAlso Not File.Exists(Path.Combine(W.Phone, "modules/net_rim_bb_camera.cod")))
            Assert.True(File.Exists(Path.Combine(W.Phone, "modules/other.cod")))
            Assert.Equal(".COD file(s) were successfully removed.", Answers.Texts.Last())
            Assert.Empty(OffThread)
        End Using
    End Sub

    <Fact>
    Public Sub LiveShrinkSaysSoWhenThePhoneIsUnpluggedBeforeTheErase()
        File.WriteAllText(Path.Combine(W.Phone, "modules/net_rim_bb_camera.cod"), "cam")
        Using Main As IxveRen.Form1 = OpenOnOS(StartForm()), Answers As New Dialogs(DialogResult.Yes)
            Main.OTTCamera.Checked = True
            ' Writes a disconnected marker into the phone state when the status reads "Shrinking
            ' your OS Live...", which comes after the confirmation and before the erase.
            AddHandler Main.ToolStripStatusLabel1.TextChanged, Sub() If Main.ToolStripStatusLabel1.Text = "Shrinking your OS Live..." Then File.WriteAllText(Path.Combine(W.Phone, "disconnected"), "")
            Main.LiveShrink.PerformClick()
            ' Two texts: the Yes confirmation, then the result.
            WaitFor(Function() Not Main.LiveShrinkWorker.IsBusy AndAlso Answers.Texts.Count = 2)
            ' CR characters are stripped so the comparison holds whether the error ends in CR LF
            ' or LF.
            Assert.Equal(".COD file(s) were NOT removed: Error: No device connected." & vbLf, Answers.Texts.Last().Replace(vbCr, ""))
            Assert.True(File.Exists(Path.Combine(W.Phone, "modules/net_rim_bb_camera.cod")))
        End Using
    End Sub

    <Fact>
    Public Sub LatestOSNamesTheNewestReleaseOfTheChosenDevice()
        Serve("www.tool-downloads.example/LatestOS.txt", "9105=6.0.0.600" & vbLf & "9105=6.0.0.706" & vbLf & "9800=7.0.0.1")
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs()
            Main.DeviceComboBox.SelectedItem = "9100/9105 (Pearl 3G)"
            Main.FindLatestOS.PerformClick()
            Assert.Equal("The latest release for the 9105 is 6.0.0.706.", Answers.Texts.Single())
        End Using
    End Sub

    <Fact>
    Public Sub TheLoaderStartsWhenInstalledAndIsMissedOtherwise()
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs()
            Main.LaunchLoaderToolStripMenuItem.PerformClick()
            Assert.Equal("The Application Loader was not found on this computer.", Answers.Texts.Single())
            ' Puts a launch-recording program at Loader.exe under the drive's AppLoader folder, so
            ' the second click starts it and the launch log shows it.
            W.PlaceProgram(Path.Combine("drive", World.Rim, "AppLoader/Loader.exe"))
            Main.LaunchLoaderToolStripMenuItem.PerformClick()
            WaitFor(Function() W.Launches().StartsWith("Loader.exe"))
        End Using
    End Sub

    ''' <summary>
    ''' Both the empty folder and the fixed Loader Files root are refused with a message before the
    ''' worker starts, so IsBusy stays False.
    ''' </summary>
    <Theory>
    <InlineData("", "You must place this .exe")>
    <InlineData("C:\Program Files\Common Files\Research In Motion\Shared\Loader Files", "Make sure you choose your OS's install folder!")>
    Public Sub ShrinkRefusesAnEmptyFolderAndTheLoaderFilesRoot(ByVal Folder As String, ByVal Expected As String)
        Using Main As IxveRen.Form1 = OpenOnOS(StartForm()), Answers As New Dialogs()
            Main.OSFolder.Text = Folder
            Main.Shrink.PerformClick()
            Assert.StartsWith(Expected, Answers.Texts.Single())
            Assert.False(Main.ShrinkOSWorker.IsBusy)
        End Using
    End Sub
End Class
