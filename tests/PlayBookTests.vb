''' <summary>
''' Tests the main window's tablet tab end to end. Each test gets a fresh World, which gives it a
''' temporary current folder, tablet and phone state folders and reset settings. It then opens the
''' form through OnTab and acts by clicking buttons or by calling private drag-drop handlers through
''' reflection. Results are read from the message-box texts that Answers records, from the files in
''' the tablet state's apps folder and from the form's controls. OnTab must run before Said or
''' Dispose, because it creates the Answers instance they use.
''' </summary>
Public Class PlayBookTests
    Implements IDisposable
    ''' <summary>
    ''' xUnit makes a new class instance for each test, so each test gets its own World, with its
    ''' own folders and freshly reset settings.
    ''' </summary>
    Private ReadOnly W As New World()
    Private Answers As Dialogs

    ''' <summary>
    ''' Stops and disposes the dialog-answering timer so it cannot answer windows that belong to
    ''' later tests.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Answers.Dispose()
    End Sub

    ''' <summary>
    ''' The "playbook" default is the password the tests treat as accepted; "wrong" drives the
    ''' failed-install case.
    ''' </summary>
    Private Function OnTab(Optional ByVal Password As String = "playbook") As IxveRen.Form1
        ' Created before StartForm so its timer is already running while the form starts.
        Answers = New Dialogs()
        Dim Main As IxveRen.Form1 = StartForm()
        Main.TabControl1.SelectedTab = Main.PlayBookTab
        Main.PlayBookIP.Text = "127.0.0.1"
        Main.PlayBookPassword.Text = Password
        Return Main
    End Function

    ''' <summary>
    ''' Each name becomes a file under the World root with the content "package &lt;name&gt;". The
    ''' form's private DragDropBar_DragDrop handler is then called directly, with a FileDrop event
    ''' built by Drop.
    ''' </summary>
    Private Sub DropFiles(ByVal Main As IxveRen.Form1, ParamArray Names As String())
        Dim Files As String() = Names.Select(Function(n) W.Put(n, "package " & n)).ToArray()
        ' The handler runs synchronously on the test thread, so list changes are visible as soon
        ' as it returns, as the first test relies on.
        Main.GetType().GetMethod("DragDropBar_DragDrop", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Main, {Main.DragDropBar, Drop(Files)})
    End Sub

    ''' <summary>
    ''' Pumps messages for up to 30 seconds until some recorded text starts with Start, then returns
    ''' the newest text, which is not necessarily the one that matched.
    ''' </summary>
    Private Function Said(ByVal Start As String) As String
        WaitFor(Function() Answers.Texts.Any(Function(t) t.StartsWith(Start)))
        Return Answers.Texts.Last()
    End Function

    ''' <summary>
    ''' Sorted names in the tablet's apps folder, with no extension: installing alpha.bar and
    ''' beta.bar yields {"alpha", "beta"}. GetFiles throws if the folder does not exist.
    ''' </summary>
    Private Function TabletApps() As String()
        Return Directory.GetFiles(Path.Combine(W.Tablet, "apps")).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
    End Function

    ''' <summary>
    ''' Ticking InstallFileOnDrag makes the drop start an install instead of only listing the files.
    ''' </summary>
    Private Sub Install(ByVal Main As IxveRen.Form1, ParamArray Names As String())
        Main.InstallFileOnDrag.Checked = True
        DropFiles(Main, Names)
    End Sub

    ''' <summary>
    ''' Single() on the refusal text also proves the first, valid drop raised no message box.
    ''' </summary>
    <Fact>
    Public Sub DroppedBarsAndApksAreListedAndOtherFilesRefused()
        Using Main As IxveRen.Form1 = OnTab()
            DropFiles(Main, "one.bar", "two.apk")
            Assert.Equal(2, Main.PBBox.Items.Count)
            Assert.False(Main.DragDropBar.Visible)
            Assert.Equal("Files (2):", Main.FilesGroupBox.Text)
            DropFiles(Main, "notes.txt")
            Assert.Equal("Only .BAR and .APK files can be added.", Answers.Texts.Single())
            Assert.Equal(2, Main.PBBox.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub TwoInstalledBarsAreListedByTheTablet()
        Using Main As IxveRen.Form1 = OnTab()
            Install(Main, "alpha.bar", "beta.bar")
            ' The install can finish after PerformClick returns, so the tablet is read only once
            ' the success message has appeared.
            Said("Selected .BAR(s) have been installed to the connected PlayBook")
            Assert.Equal({"alpha", "beta"}, TabletApps())
            Main.ListPBApps.PerformClick()
            Assert.Contains("Name: alpha", Main.PBDeviceInfoBox.Lines)
            Assert.Contains("Name: beta", Main.PBDeviceInfoBox.Lines)
            Main.SaveAppRead.PerformClick()
            ' The saved file holds a title line and a dashed rule, then the box's lines in order.
            ' It is written relative to the current folder, which is the World root.
            Assert.Equal({"PlayBook App Read", "----------------------------"}.Concat(Main.PBDeviceInfoBox.Lines), File.ReadAllLines("PlayBookAppRead.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub InstallWithLaunchSaysItLaunched()
        Using Main As IxveRen.Form1 = OnTab()
            ' With LaunchBarAfterInstall ticked, the success wording becomes installed/launched.
            Main.LaunchBarAfterInstall.Checked = True
            Install(Main, "gamma.bar")
            Said("Selected .BAR(s) have been installed/launched")
        End Using
    End Sub

    <Theory>
    <InlineData("wrong", "true", "Selected .BAR(s) have NOT been successfull installed")>
    <InlineData("playbook", "false", "Error: Device is not in the Development Mode.")>
    Public Sub AFailedInstallSaysWhy(ByVal Password As String, ByVal DevMode As String, ByVal Expected As String)
        ' The tablet state is prepared before the form opens. The apps folder must exist so
        ' TabletApps returns empty instead of throwing, and tablet.txt carries the DevMode flag.
        Directory.CreateDirectory(Path.Combine(W.Tablet, "apps"))
        File.WriteAllText(Path.Combine(W.Tablet, "tablet.txt"), "DevMode=" & DevMode)
        Using Main As IxveRen.Form1 = OnTab(Password)
            Install(Main, "delta.bar")
            Said(Expected)
            Assert.Empty(TabletApps())
        End Using
    End Sub

    <Fact>
    Public Sub UninstallRemovesTheTickedBars()
        Using Main As IxveRen.Form1 = OnTab()
            Install(Main, "alpha.bar", "beta.bar")
            Said("Selected .BAR(s) have been installed")
            ' Index 1 is beta, the second dropped file. Since alpha is removed and beta stays,
            ' items are still ticked after the install.
            Main.PBBox.SetItemChecked(1, False)
            Main.UninstallFromPB.PerformClick()
            Said("Selected .BAR(s) have been uninstalled")
            Assert.Equal({"beta"}, TabletApps())
            ' Repeating the uninstall once alpha is gone is expected to report NOT uninstalled.
            Main.UninstallFromPB.PerformClick()
            Said("Selected .BAR(s) have NOT been uninstalled")
        End Using
    End Sub

    <Fact>
    Public Sub DeviceInfoIsShownAndSaved()
        Using Main As IxveRen.Form1 = OnTab()
            Main.PBDeviceInfo.PerformClick()
            ' Contains checks single lines, so the order of the info lines and any extra lines do
            ' not matter here.
            Assert.Contains("PIN: 2A3B4C5D", Main.PBDeviceInfoBox.Lines)
            Assert.Contains("OS: BlackBerry Tablet OS v2.0.0.7971", Main.PBDeviceInfoBox.Lines)
            Assert.Contains("Development Mode: Enabled", Main.PBDeviceInfoBox.Lines)
            Main.SavePBDeviceInfo.PerformClick()
            Assert.Equal({"PlayBook Device Info", "----------------------------"}.Concat(Main.PBDeviceInfoBox.Lines), File.ReadAllLines("PlayBookDeviceInfo.txt"))
            ' Single() means the save confirmation is the only message box in the whole test.
            Assert.Equal("PlayBook Device Info saved to PlayBookDeviceInfo.txt", Answers.Texts.Single())
        End Using
    End Sub

    <Fact>
    Public Sub AnApkIsInstalledThroughAdb()
        Using Main As IxveRen.Form1 = OnTab()
            Install(Main, "droid.apk")
            Said("Selected .APK(s) have been installed")
            Assert.Equal({"droid"}, TabletApps())
        End Using
    End Sub

    ''' <summary>
    ''' AddBar opens a file dialog; the queued PickFiles types both quoted paths and presses Open,
    ''' which opens the APKConverter window.
    ''' </summary>
    <Fact>
    Public Sub TheApkWindowInstallsItsApksAtTheHandedIPAndRefusesOtherFiles()
        Using Main As IxveRen.Form1 = OnTab()
            Answers.Enqueue(Dialogs.PickFiles(W.Put("one.apk", "package one"), W.Put("two.apk", "package two")))
            Main.AddBar.PerformClick()
            ' Clearing the address after the converter opens shows the converter uses the address
            ' it was given, since its install still reaches the tablet.
            Main.PlayBookIP.Text = ""
            ' Single() requires exactly one converter window, and disposing it at the end of this
            ' block closes it before the main form.
            Using Converter As IxveRen.APKConverter = Application.OpenForms.OfType(Of IxveRen.APKConverter)().Single()
                Converter.InstallAPKs.PerformClick()
                Assert.Equal({"one", "two"}, TabletApps())
                Assert.StartsWith("Selected .APK(s) have been installed", Converter.ToolStripStatusLabel1.Text)
                ' As with DropFiles, the converter's private drop handler is called directly; the
                ' refused .txt leaves FileBox with the two picked files.
                Converter.GetType().GetMethod("APKFiles_DragDrop", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Converter, {Converter.FileBox, Drop({W.Put("notes.txt")})})
                Assert.Equal("Only .APK files can be added.", Answers.Texts.Last())
                Assert.Equal(2, Converter.FileBox.Items.Count)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ARemoteBarIsDownloadedAndInstalled()
        ' Serve writes the body under the web server's data folder at host/path, and http_proxy
        ' routes this URL there.
        Serve("bars.example/apps/remote.bar", "remote package")
        Using Main As IxveRen.Form1 = OnTab()
            Main.RemoteBarLink.Text = "http://bars.example/apps/remote.bar"
            ' The download status and the status line must be written only through Invoke, so
            ' OffThread must stay empty.
            Dim OffThread As List(Of String) = OffThreadWrites(Main, Main.RemoteBarStatus)
            Main.InstallToPB.PerformClick()
            Said("Selected .BAR(s) have been installed")
            Assert.Empty(OffThread)
            Assert.Equal({"remote"}, TabletApps())
            ' The download keeps its file name from the URL and is saved relative to the current
            ' folder.
            Assert.Equal("remote package", File.ReadAllText("remote.bar"))
        End Using
    End Sub

    <Fact>
    Public Sub ARemoteBarThatCannotBeDownloadedIsNotInstalled()
        Using Main As IxveRen.Form1 = OnTab()
            ' Nothing is served at this path, so the download fails and the 404 status reaches
            ' txtResults.
            Main.RemoteBarLink.Text = "http://bars.example/apps/missing.bar"
            Main.InstallToPB.PerformClick()
            Said("Selected .BAR(s) have NOT been successfull installed")
            Assert.Contains("404", Main.txtResults.Text)
        End Using
    End Sub
End Class
