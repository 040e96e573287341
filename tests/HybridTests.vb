''' <summary>
''' Exercises the hybrid builder, radio swap and hybrid install tabs against a Loader Files tree
''' written for each test. The constructor writes an OS folder whose Java folder holds the
''' originals, plus version folders holding replacement modules. It then snapshots the Java folder
''' so later states can be compared. OnOS picks that OS, opens the build tab and ticks OfflineMode;
''' Build chooses camera and browser versions and runs BuildHybrid. Replaced files are expected
''' under ChangedFiles in the Java folder. The install tab copies the built list to the phone folder
''' after connecting with the password in device.txt.
''' </summary>
Public Class HybridTests
    Const OSName As String = "v5.0.0.600 (9700)"
    Private ReadOnly W As New World()
    Private ReadOnly Java As String = Path.Combine(W.Drive, World.Rim, "Shared/Loader Files", OSName, "Java")
    ''' <summary>
    ''' Java folder contents, file name to text, as written before any build.
    ''' </summary>
    Private ReadOnly Original As Dictionary(Of String, String)

    Sub New()
        Dim Files As New Dictionary(Of String, String) From {
            {OSName & "/Java/net_rim_bb_camera.cod", "cam-old"}, {OSName & "/Java/net_rim_bb_browser.cod", "br-old"}, {OSName & "/Java/keep.cod", "keep"}, {OSName & "/Java/radio.sfi", "radio-old"},
            {"5.0.0.700/Java/net_rim_bb_camera.cod", "cam-700"}, {"5.0.0.700/Java/net_rim_bb_camera_extra.cod", "extra-700"},
            {"5.0.0.701/Java/net_rim_bb_camera.cod", "cam-701"}, {"5.0.0.800/Java/net_rim_bb_browser.cod", "br-800"}, {"5.0.0.681/Java/radio.sfi", "radio-681"}}
        For Each Pair In Files
            W.Put(Path.Combine("drive", World.Rim, "Shared/Loader Files", Pair.Key), Pair.Value)
        Next
        Original = JavaNow()
        ' The PIN and password the connect buttons check against.
        File.WriteAllText(Path.Combine(W.Phone, "device.txt"), "PIN=2100FEED" & vbLf & "Password=pw")
    End Sub

    Private Function JavaNow() As Dictionary(Of String, String)
        ' Directory.GetFiles lists only the top level, so backups under ChangedFiles stay out of
        ' the snapshot.
        Return Directory.GetFiles(Java).ToDictionary(Function(f) Path.GetFileName(f), Function(f) File.ReadAllText(f))
    End Function

    Private Function OnOS() As IxveRen.Form1
        Dim Main As IxveRen.Form1 = StartForm()
        Main.OSFolderBox.SelectedItem = OSName
        Main.TabControl1.SelectedTab = Main.BaHTab
        Main.OfflineMode.Checked = True
        Return Main
    End Function

    Private Sub Build(ByVal Main As IxveRen.Form1, ByVal Camera As String, Optional ByVal Browser As String = Nothing)
        Main.Camera.SelectedItem = Camera
        ' Browser may be Nothing, which leaves no browser version chosen.
        Main.Browser.SelectedItem = Browser
        Completes(Main.BaHWorker, AddressOf Main.BuildHybrid.PerformClick)
    End Sub

    <Fact>
    Public Sub BuildSwapsTheChosenGroupsAndKeepsBackups()
        Using Main As IxveRen.Form1 = OnOS(), Answers As New Dialogs()
            Assert.Equal({"5.0.0.681", "5.0.0.700", "5.0.0.701", "5.0.0.800"}, Main.Camera.Items.Cast(Of String)().OrderBy(Function(n) n).ToArray())
            Build(Main, "5.0.0.700", "5.0.0.800")
            Assert.Equal("cam-700", File.ReadAllText(Path.Combine(Java, "net_rim_bb_camera.cod")))
            Assert.Equal("extra-700", File.ReadAllText(Path.Combine(Java, "net_rim_bb_camera_extra.cod")))
            Assert.Equal("br-800", File.ReadAllText(Path.Combine(Java, "net_rim_bb_browser.cod")))
            ' The original browser bytes are kept under ChangedFiles.
            Assert.Equal("br-old", File.ReadAllText(Path.Combine(Java, "ChangedFiles/net_rim_bb_browser.cod")))
            ' The install list holds each file the build put into Java, whether new or replaced.
            Assert.Equal({"net_rim_bb_browser.cod", "net_rim_bb_camera.cod", "net_rim_bb_camera_extra.cod"}, Main.IaHInstallList.Items.Cast(Of String)().OrderBy(Function(n) n).ToArray())
            Assert.Equal("5.0.0.700", Main.CameraText.Text)
            ' A PasswordChar of ChrW(0) means the boxes show their text unmasked.
            Assert.All({Main.MaskedTextBox1, Main.MaskedTextBox2, Main.MaskedTextBox3}, Sub(Info) Assert.Equal(ChrW(0), Info.PasswordChar))
            Assert.Equal("5.0.0.800", Main.BrowserTxt.Text)
            Assert.True(Main.BuildHybrid.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ASecondBuildKeepsTheOriginalAndRestoreBringsItBack()
        Using Main As IxveRen.Form1 = OnOS(), Answers As New Dialogs()
            Build(Main, "5.0.0.700")
            Build(Main, "5.0.0.701")
            ' The second build replaces cam-700 with cam-701, yet the backup still holds cam-old:
            ' the first original is the one kept.
            Assert.Equal("cam-old", File.ReadAllText(Path.Combine(Java, "ChangedFiles/net_rim_bb_camera.cod")))
            Main.RestoreJava.PerformClick()
            Dim Now As Dictionary(Of String, String) = JavaNow()
            ' Restore must return Java exactly to the snapshot. That includes removing
            ' net_rim_bb_camera_extra.cod, which the 700 build added and the 701 build left
            ' behind.
            Assert.Equal(Original.OrderBy(Function(p) p.Key), Now.OrderBy(Function(p) p.Key))
            Assert.Equal(0, Main.IaHInstallList.Items.Count)
            Assert.Equal("", Main.CameraText.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheRadioSwapCopiesInTheChosenRadio()
        Using Main As IxveRen.Form1 = OnOS(), Answers As New Dialogs()
            Main.DeviceComboBox.SelectedItem = "8900 (Curve)"
            ' Picking the 8900 device shows only its radio list.
            Assert.True(Main.ComboBox8900.Visible)
            Assert.False(Main.ComboBox9500.Visible)
            Main.ComboBox8900.SelectedItem = "5.0.0.681"
            Completes(Main.SwapWorker, AddressOf Main.Swap.PerformClick)
            Assert.Equal("radio-681", File.ReadAllText(Path.Combine(Java, "radio.sfi")))
            ' As with the builder, the swap keeps the old radio.sfi under ChangedFiles.
            Assert.Equal("radio-old", File.ReadAllText(Path.Combine(Java, "ChangedFiles/radio.sfi")))
            Assert.Equal("5.0.0.681", Main.Radio.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheFileSwapperNeedsAJavaFolder()
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs()
            Main.TabControl1.SelectedTab = Main.BaHTab
            Main.SwapList.PerformClick()
            ' Without OnOS no OS folder is chosen, so the path named in the message is the startup
            ' path.
            Assert.Equal("Your OS folder has no Java folder to swap files into: " & Application.StartupPath, Answers.Texts.Single())
        End Using
    End Sub

    <Fact>
    Public Sub AMissingVersionFolderBuildsNothing()
        Using Main As IxveRen.Form1 = OnOS(), Answers As New Dialogs()
            ' With OfflineMode off and a version that has no folder, the build stops with a
            ' message listing the missing versions, and Java is left unchanged.
            Main.OfflineMode.Checked = False
            Main.Camera.SelectedItem = "5.0.0.320"
            Completes(Main.BaHWorker, AddressOf Main.BuildHybrid.PerformClick)
            Assert.StartsWith("These OS versions are not in your Loader Files folder: 5.0.0.320", Answers.Texts.Single())
            Assert.Equal(Original, JavaNow())
        End Using
    End Sub

    <Fact>
    Public Sub TheBuiltHybridIsInstalledOnTheConnectedPhone()
        Using Main As IxveRen.Form1 = OnOS(), Answers As New Dialogs()
            Build(Main, "5.0.0.700")
            Main.TabControl1.SelectedTab = Main.IaHTab
            Main.DevicePass2.Text = "pw"
            ' The install tab has its own password box and PIN label. A correct password shows the
            ' PIN from device.txt.
            Main.IaHConnect.PerformClick()
            Assert.Equal("2100FEED", Main.UserPin2.Text)
            Main.InstallTheHybrid.PerformClick()
            ' Install copies every module in IaHInstallList, including the extra camera module the
            ' build added.
            Assert.Equal("cam-700", File.ReadAllText(Path.Combine(W.Phone, "modules/net_rim_bb_camera.cod")))
            Assert.True(File.Exists(Path.Combine(W.Phone, "modules/net_rim_bb_camera_extra.cod")))
        End Using
    End Sub

    <Fact>
    Public Sub AWrongPhonePasswordLeavesInstallAHybridNotConnected()
        Using Main As IxveRen.Form1 = OnOS(), Answers As New Dialogs()
            Main.TabControl1.SelectedTab = Main.IaHTab
            Main.DevicePass2.Text = "nope"
            Main.IaHConnect.PerformClick()
            ' The failure shows in the status label.
            Assert.Equal("Not Connected", Main.UserPin2.Text)
            Assert.Contains("Invalid password", Main.ToolStripStatusLabel1.Text)
        End Using
    End Sub
End Class
