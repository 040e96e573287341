''' <summary>
''' Drives the form's Create a JAD tab and its OTA downloader tab through their controls and
''' handlers, then checks the files written to disk and the messages shown. Most tests start from
''' Filled, pick a FileType index and click Create. Filled drops two .cod files and fills the name,
''' description, version, vendor, file name and save folder. Other tests build their inputs by hand:
''' .alx and .jad files dropped onto FileBox or DragCOD, files picked through CaJBrowse, or pages
''' served for the downloader. Dialog texts are gathered by a Dialogs instance, so a test that
''' expects exactly one message asserts on Texts.Single.
''' </summary>
Public Class CreateAJadTests
    Private ReadOnly W As New World()
    Private ReadOnly Output As String = Path.Combine(W.Root, "out")
    ''' <summary>
    ''' The contents set the sizes the .jad must report: App.cod is 5 bytes and App-1.cod is 3.
    ''' </summary>
    Private ReadOnly Cods As String() = {W.Put("cods/App.cod", "12345"), W.Put("cods/App-1.cod", "123")}

    ''' <summary>
    ''' The output folder is created first because tests list its files, and Create is expected to
    ''' write into it. The .cod files are dropped onto FileBox before the text fields are set.
    ''' </summary>
    Private Function Filled() As IxveRen.Form1
        Directory.CreateDirectory(Output)
        Dim Main As IxveRen.Form1 = StartForm()
        Main.TabControl1.SelectedTab = Main.CaJTab
        Main.FileBox_DragDrop(Main.FileBox, Drop(Cods))
        Main.AppText.Text = "App"
        Main.Description.Text = "An app"
        Main.VersionText.Text = "1.2"
        Main.VendorText.Text = "Maker"
        Main.FileText.Text = "App"
        Main.SaveTo.Text = Output
        Return Main
    End Function

    ''' <summary>
    ''' FileType indexes map to outputs: 1 writes the .jad, 2 the .alx, 3 both, 4 a .bat, and 5 all
    ''' three. Names are sorted before joining, so the expected string does not depend on listing
    ''' order.
    ''' </summary>
    <Theory>
    <InlineData(1, "App.jad")>
    <InlineData(2, "App.alx")>
    <InlineData(3, "App.alx App.jad")>
    <InlineData(4, "App.bat")>
    <InlineData(5, "App.alx App.bat App.jad")>
    Public Sub CreateWritesTheFilesOfTheChosenType(ByVal Type As Integer, ByVal Expected As String)
        Using Main As IxveRen.Form1 = Filled()
            Main.FileType.SelectedIndex = Type
            Main.Create.PerformClick()
            Assert.Equal(Expected, String.Join(" ", Directory.GetFiles(Output).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f)))
            Assert.True(Main.CreateSuccessful.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub TheAlxAndJadNameBothCodFiles()
        Using Main As IxveRen.Form1 = Filled()
            ' With JavaBox ticked, the .alx fileset is expected to carry Java="1.0" and a Java
            ' directory line.
            Main.JavaBox.Checked = True
            Main.FileType.SelectedIndex = 3
            Main.Create.PerformClick()
            Dim T As String = vbTab
            ' Each module line in the .alx is four tabs and a space before the name, in the order
            ' the files were dropped.
            Assert.Equal({"<loader version=""1.0"">", T & "<application id=""App"">", T & T & "<name>App</name>", T & T & "<description>An app</description>", T & T & "<version>1.2</version>", T & T & "<vendor>Maker</vendor>", T & T & "<fileset Java=""1.0"">", T & T & T & "<directory>Java</directory>", T & T & T & "<files>", T & T & T & T & " App.cod", T & T & T & T & " App-1.cod", T & T & T & "</files>", T & T & "</fileset>", T & "</application>", "</loader>"}, File.ReadAllLines(Path.Combine(Output, "App.alx")))
            ' Sizes are byte counts of the dropped files: "12345" gives 5 and "123" gives 3. The
            ' first module has no suffix and the second takes -1.
            Assert.Equal({"MIDlet-Name: App", "MIDlet-Description: An app", "MIDlet-Version: 1.2", "MIDlet-Vendor: Maker", "RIM-COD-URL: App.cod", "RIM-COD-Size: 5", "RIM-COD-URL-1: App-1.cod", "RIM-COD-Size-1: 3"}, File.ReadAllLines(Path.Combine(Output, "App.jad")))
        End Using
    End Sub

    <Fact>
    Public Sub MoveAndZipTakeTheCodFilesAlong()
        Using Main As IxveRen.Form1 = Filled()
            Main.FileType.SelectedIndex = 2
            ' MoveToDir moves the .cod files rather than copying them: the source is gone and its
            ' bytes are in the output folder.
            Main.MoveToDir.Checked = True
            Main.ZipIt.Checked = True
            Main.Create.PerformClick()
            Assert.False(File.Exists(Cods(0)))
            Assert.Equal("12345", File.ReadAllText(Path.Combine(Output, "App.cod")))
            Using Archive As IO.Compression.ZipArchive = IO.Compression.ZipFile.OpenRead(Path.Combine(Output, "App.zip"))
                ' The zip holds the moved .cod files and the written .alx. Ordinal comparison
                ' keeps the hyphen from being weighted by culture rules, so App-1.cod sorts before
                ' App.alx ('-' is below '.').
                Assert.Equal({"App-1.cod", "App.alx", "App.cod"}, Archive.Entries.Select(Function(z) z.FullName).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub TheZipIsUploadedAndItsLinkTweeted()
        Using Main As IxveRen.Form1 = Filled(), Answers As New Dialogs()
            Main.FileType.SelectedIndex = 1
            Main.UploadIt.Checked = True
            ' UploadIt_Click is not public, so it is invoked through reflection. Setting Checked
            ' raises CheckedChanged, not Click, and the test expects the click handler to tick
            ' ZipIt.
            Main.GetType().GetMethod("UploadIt_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Main, {Main.UploadIt, EventArgs.Empty})
            Assert.True(Main.ZipIt.Checked)
            Main.TweetOTA.Checked = True
            Main.Create.PerformClick()
            ' The single dialog gives the address of the zip under the upload path.
            Assert.Equal("Your files have been uploaded: http://fileshare.example/uploads/App.zip", Answers.Texts.Single())
            Assert.Equal(File.ReadAllBytes(Path.Combine(Output, "App.zip")), File.ReadAllBytes(Path.Combine(W.WebData, "fileshare.example/uploads/App.zip")))
            ' The tweet launch is checked through WaitFor rather than once. Its status text is
            ' URL-encoded, with spaces as %20.
            WaitFor(Function() W.Launches().Contains("twitter.com/home?status=Download%20App%20here"))
        End Using
    End Sub

    <Fact>
    Public Sub ClearResetsOnlyTheTickedFields()
        Using Main As IxveRen.Form1 = Filled()
            ' Only the ticked groups reset: NameBox brings back the app name's prompt text while
            ' the vendor keeps "Maker", and FilesBox empties the list and shows DragCOD again.
            Main.NameBox.Checked = True
            Main.FilesBox.Checked = True
            Main.Clear.PerformClick()
            Assert.Equal("Application Name", Main.AppText.Text)
            Assert.Equal("Maker", Main.VendorText.Text)
            Assert.Equal(0, Main.FileBox.Items.Count)
            Assert.True(Main.DragCOD.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AnAlxThatCreateWroteReadsBackWhenDropped()
        Using Main As IxveRen.Form1 = Filled()
            Main.FileType.SelectedIndex = 2
            Main.Create.PerformClick()
            Main.ClearAll.PerformClick()
            ' After ClearAll, AddCODsToList is ticked so that a dropped .alx adds its module names
            ' to FileBox.
            Main.AddCODsToList.Checked = True
            ' Two identical .alx files are dropped, so each adds its own two module names, four in
            ' all. The text fields are read back from the .alx content.
            File.Copy(Path.Combine(Output, "App.alx"), Path.Combine(Output, "Copy.alx"))
            Main.FileBox_DragDrop(Main.FileBox, Drop({Path.Combine(Output, "App.alx"), Path.Combine(Output, "Copy.alx")}))
            Assert.Equal({"App", "An app", "1.2", "Maker"}, {Main.AppText.Text, Main.Description.Text, Main.VersionText.Text, Main.VendorText.Text})
            Assert.Equal({"App.cod", "App-1.cod", "App.cod", "App-1.cod"}, Main.FileBox.Items.Cast(Of String)().ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AJadAfterADroppedAlxWaitsForItsCodFilesAndGivesEachItsOwnSize()
        ' A minimal .alx whose files block lists two modules on their own lines. Their sizes stay
        ' unknown until the .cod files themselves are added.
        Dim Alx As String = W.Put("golf/Golf.alx", "<loader><application><name>Golf</name><description>Putt</description><version>1.0</version><vendor>Club</vendor><fileset><files>" & vbLf & " golf.cod" & vbLf & " golf-1.cod" & vbLf & "</files></fileset></application></loader>")
        Dim Golf As String() = {W.Put("golf/golf.cod", "1234567"), W.Put("golf/golf-1.cod", "12")}
        Directory.CreateDirectory(Output)
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs()
            Main.TabControl1.SelectedTab = Main.CaJTab
            Main.AddCODsToList.Checked = True
            Main.DragCOD_DragDrop(Main.DragCOD, Drop({Alx}))
            ' Foxtrot.cod is picked first, so the list holds golf.cod and golf-1.cod without
            ' sizes, then Foxtrot.cod with size 5.
            Answers.Enqueue(Dialogs.PickFiles(W.Put("Foxtrot.cod", "12345")))
            Main.CaJBrowse.PerformClick()
            Main.FileText.Text = "GolfOut"
            Main.SaveTo.Text = Output
            Main.FileType.SelectedIndex = 1
            Main.Create.PerformClick()
            ' Create refuses while any listed module lacks a size, names each such module, and
            ' writes nothing.
            Assert.Equal("You must add golf.cod, golf-1.cod with Add .COD Files: the .jad needs the size of each .cod file.", Answers.Texts.Single())
            Assert.Empty(Directory.GetFiles(Output))
            ' Picking the golf files fills in their sizes rather than adding them again, since the
            ' .jad below lists three modules, not five.
            Answers.Enqueue(Dialogs.PickFiles(Golf))
            Main.CaJBrowse.PerformClick()
            Main.Create.PerformClick()
            ' Skip(4) passes over the four MIDlet header lines. List order is kept, so Foxtrot.cod
            ' stays third with suffix -2 and size 5, while the golf modules get 7 and 2 bytes.
            Assert.Equal({"RIM-COD-URL: golf.cod", "RIM-COD-Size: 7", "RIM-COD-URL-1: golf-1.cod", "RIM-COD-Size-1: 2", "RIM-COD-URL-2: Foxtrot.cod", "RIM-COD-Size-2: 5"}, File.ReadAllLines(Path.Combine(Output, "GolfOut.jad")).Skip(4))
        End Using
    End Sub

    <Fact>
    Public Sub EachDroppedFileListsItsOwnModulesOnce()
        ' Each .jad lists one suffixed module with its size; each .alx uses short tag names and
        ' lists one module line.
        Dim Jads As String() = {W.Put("a.jad", "MIDlet-Name: A" & vbLf & "RIM-COD-URL-1: a-1.cod" & vbLf & "RIM-COD-Size-1: 3"), W.Put("b.jad", "MIDlet-Name: B" & vbLf & "RIM-COD-URL-1: b-1.cod" & vbLf & "RIM-COD-Size-1: 4")}
        Dim Alxs As String() = {W.Put("a.alx", "<loader><n>A</n><d>-</d><v>1</v><m>-</m><files>" & vbLf & " a.cod" & vbLf & "</files></loader>"), W.Put("b.alx", "<loader><n>B</n><d>-</d><v>1</v><m>-</m><files>" & vbLf & " b.cod" & vbLf & "</files></loader>")}
        Using Main As IxveRen.Form1 = StartForm()
            Main.TabControl1.SelectedTab = Main.CaJTab
            Main.AddCODsToList.Checked = True
            ' The same .jad files go to FileBox and then to DragCOD, and each drop adds the two
            ' modules once. That makes four entries before the .alx drop adds two more.
            Main.FileBox_DragDrop(Main.FileBox, Drop(Jads))
            Main.DragCOD_DragDrop(Main.DragCOD, Drop(Jads))
            Main.DragCOD_DragDrop(Main.DragCOD, Drop(Alxs))
            Assert.Equal({"a-1.cod", "b-1.cod", "a-1.cod", "b-1.cod", "a.cod", "b.cod"}, Main.FileBox.Items.Cast(Of String)().ToArray())
            ' The first two sizes come from the .jad lines: 3 and 4.
            Assert.Equal({"3", "4"}, Main.SizeBox.Items.Cast(Of String)().Take(2).ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' Index 0 stands for no type chosen, and the save folder's browse prompt text counts as no
    ''' folder. Either way one message is shown and nothing is written.
    ''' </summary>
    <Theory>
    <InlineData(0, True, "You must choose a file type to create.")>
    <InlineData(1, False, "You must choose a folder to save your files to.")>
    Public Sub CreateRefusesWithoutTypeOrFolder(ByVal Type As Integer, ByVal WithFolder As Boolean, ByVal Expected As String)
        Using Main As IxveRen.Form1 = Filled(), Answers As New Dialogs()
            Main.FileType.SelectedIndex = Type
            If Not WithFolder Then Main.SaveTo.Text = "Browse for Save To folder..."
            Main.Create.PerformClick()
            Assert.Equal(Expected, Answers.Texts.Single())
            Assert.Empty(Directory.GetFiles(Output))
        End Using
    End Sub
End Class

''' <summary>
''' Runs the OTA downloader against served pages, saving under W.Root. Each download is expected in
''' a folder named after the MIDlet.
''' </summary>
Public Class OTADownloaderTests
    <Fact>
    Public Sub DownloadFetchesTheJadAndItsCodsAndWritesAnAlx()
        Dim W As New World()
        ' The .jad lists two modules whose sizes, 4 and 2, match the served bytes "game" and "g1".
        Serve("ota.example/apps/Game.jad", "MIDlet-Name: Game" & vbLf & "MIDlet-Version: 2.0" & vbLf & "MIDlet-Vendor: Fun" & vbLf & "MIDlet-Description: A game" & vbLf & "RIM-COD-URL: Game.cod" & vbLf & "RIM-COD-Size: 4" & vbLf & "RIM-COD-URL-1: Game-1.cod" & vbLf & "RIM-COD-Size-1: 2")
        Serve("ota.example/apps/Game.cod", "game")
        Serve("ota.example/apps/Game-1.cod", "g1")
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs()
            Main.TabControl1.SelectedTab = Main.OTADownloader
            Main.OTALink.Text = "http://ota.example/apps/Game.jad"
            Main.OTASave.Text = W.Root
            Main.Convert2Alx.Checked = True
            Dim Point As New KeyEventArgs(Keys.OemPeriod)
            ' OnKeyDown is protected, so it is reached through reflection. The period typed into
            ' OTADevice is expected to be swallowed, which SuppressKeyPress shows.
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Main.OTADevice, {Point})
            Assert.True(Point.SuppressKeyPress)
            Dim OffThread As List(Of String) = OffThreadWrites(Main, Main.OTAName)
            Completes(Main.OTAWorker, AddressOf Main.DownloadOTA.PerformClick)
            ' The list from OffThreadWrites must stay empty for the test to pass while the worker
            ' writes OTAName.
            Assert.Empty(OffThread)
            ' The last FilePathBox entry must be the path of a file that exists.
            Assert.True(File.Exists(CStr(Main.FilePathBox.Items(Main.FilePathBox.Items.Count - 1))))
            Assert.Equal("game", File.ReadAllText(Path.Combine(W.Root, "Game/Game.cod")))
            Assert.Equal("g1", File.ReadAllText(Path.Combine(W.Root, "Game/Game-1.cod")))
            Assert.Contains("MIDlet-Name: Game", File.ReadAllText(Path.Combine(W.Root, "Game/Game.jad")))
            ' With Convert2Alx ticked, an .alx is written beside the .jad, using the same four-tab
            ' module lines as Create.
            Assert.Contains(vbTab & vbTab & vbTab & vbTab & " Game-1.cod", File.ReadAllText(Path.Combine(W.Root, "Game/Game.alx")))
            ' DownloadOTA is enabled again once the worker's run is over.
            Assert.True(Main.DownloadOTA.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AJadThatListsNoCodFilesIsStillDownloaded()
        Dim W As New World()
        ' This .jad has no module lines, yet the download still completes and reports success.
        Serve("ota.example/apps/Bare.jad", "MIDlet-Name: Bare" & vbLf & "MIDlet-Version: 1.0")
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs()
            Main.TabControl1.SelectedTab = Main.OTADownloader
            Main.OTALink.Text = "http://ota.example/apps/Bare.jad"
            Main.OTASave.Text = W.Root
            Completes(Main.OTAWorker, AddressOf Main.DownloadOTA.PerformClick)
            Assert.Equal("Your Bare OTA has been downloaded!", Answers.Texts.Single())
            Assert.True(File.Exists(Path.Combine(W.Root, "Bare/Bare.jad")))
        End Using
    End Sub

    <Fact>
    Public Sub DownloadRefusesThePlaceholderLink()
        Dim W As New World()
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs()
            Main.TabControl1.SelectedTab = Main.OTADownloader
            Main.OTASave.Text = W.Root
            ' OTALink is left at its default text, which is refused before the worker starts.
            Main.DownloadOTA.PerformClick()
            Assert.Equal("You must enter the OTA link of your application.", Answers.Texts.Single())
            Assert.False(Main.OTAWorker.IsBusy)
        End Using
    End Sub
End Class
