''' <summary>
''' Tests the phone tools tab against a phone folder written by the constructor. device.txt holds
''' the PIN and password, eventlog.txt the log, and modules holds three .cod files plus
''' versions.txt. Connected types a password and clicks ConnectPhone. Most tests then read the
''' modules into JavaLoaderBox and DataGridView1, whose rows are in name order, and act on selected
''' rows. Folder and file choices go through Dialogs: PickFolder sets the dialog's path and queues
''' an OK, while a Dialogs built with results answers confirmations in order.
''' </summary>
Public Class PhoneToolsTests
    Private ReadOnly W As New World()
    Private ReadOnly Modules As String = Path.Combine(W.Phone, "modules")

    Sub New()
        File.WriteAllText(Path.Combine(W.Phone, "device.txt"), "PIN=2100ABCD" & vbLf & "Password=secret")
        File.WriteAllText(Path.Combine(W.Phone, "eventlog.txt"), "guid:1 App started" & vbLf & "guid:2 Radio on")
        File.WriteAllText(Path.Combine(Modules, "net_rim_bb_browser.cod"), "browser bytes")
        File.WriteAllText(Path.Combine(Modules, "app_one.cod"), "one bytes")
        File.WriteAllText(Path.Combine(Modules, "app_two.cod"), "two bytes two")
        ' Only app_one has a version. versions.txt is not a .cod and must not be listed as a
        ' module.
        File.WriteAllText(Path.Combine(Modules, "versions.txt"), "app_one=2.1")
    End Sub

    Private Function Connected(ByVal Password As String) As IxveRen.Form1
        Dim Main As IxveRen.Form1 = StartForm()
        Main.TabControl1.SelectedTab = Main.ToolsTab
        Main.DevicePass.Text = Password
        Main.ConnectPhone.PerformClick()
        Return Main
    End Function

    Private Function PhoneModules() As String()
        ' Only .cod names are returned, sorted, so versions.txt stays out of the module counts.
        Return Directory.GetFiles(Modules, "*.cod").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
    End Function

    Private Sub PickFolder(ByVal Main As IxveRen.Form1, ByVal Answers As Dialogs, ByVal Folder As String)
        ' The path is set before the OK is queued, so the dialog returns this folder when it is
        ' shown.
        Main.FolderBrowserDialog1.SelectedPath = Folder
        Answers.Enqueue(AddressOf Dialogs.PressOK)
    End Sub

    <Fact>
    Public Sub ConnectShowsThePINAndEnablesTheTools()
        Using Main As IxveRen.Form1 = Connected("secret")
            Assert.Equal("2100ABCD", Main.UserPIN.Text)
            ' And, unlike AndAlso, evaluates all three reads; any disabled tool fails the test.
            Assert.True(Main.WipeDevice.Enabled And Main.SaveApps.Enabled And Main.Screenshot.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AWrongPasswordLeavesThePhoneNotConnected()
        ' Answers is created before Connected so that the dialog raised during the connect is
        ' captured.
        Using Answers As New Dialogs(), Main As IxveRen.Form1 = Connected("wrong")
            Assert.Equal("Not Connected", Main.UserPIN.Text)
            Assert.False(Main.WipeDevice.Enabled)
            Assert.Contains("Invalid password", Answers.Texts.Single())
        End Using
    End Sub

    <Fact>
    Public Sub ReadListsEveryModuleWithVersionAndSize()
        Using Main As IxveRen.Form1 = Connected("secret")
            Main.ReadFiles.PerformClick()
            Assert.Equal({"app_one", "app_two", "net_rim_bb_browser"}, Main.JavaLoaderBox.Items.Cast(Of String)().ToArray())
            Assert.True(Main.DataGridView1.Visible)
            ' Row 0 is app_one: version 2.1 from versions.txt, and size 9 because "one bytes" is 9
            ' bytes.
            Assert.Equal({"app_one", "2.1", "9"}, Main.DataGridView1.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToArray())
            Assert.Equal("3 files", Main.ReadCount.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SavedModulesAreTheirBytesOnThePhone()
        Dim One As String = NewFolder(), All As String = NewFolder()
        Using Main As IxveRen.Form1 = Connected("secret"), Answers As New Dialogs()
            Main.ReadFiles.PerformClick()
            Main.DataGridView1.ClearSelection()
            ' Row 1 is app_two in name order, and only that row is saved.
            Main.DataGridView1.Rows(1).Selected = True
            PickFolder(Main, Answers, One)
            Completes(Main.SaveFilesWorker, AddressOf Main.SaveCOD.PerformClick)
            Assert.Equal({"app_two.cod"}, Directory.GetFiles(One).Select(Function(f) Path.GetFileName(f)).ToArray())
            PickFolder(Main, Answers, All)
            Completes(Main.SaveAllWorker, AddressOf Main.SaveAllCods.PerformClick)
            For Each Name As String In PhoneModules()
                Assert.Equal(File.ReadAllBytes(Path.Combine(Modules, Name)), File.ReadAllBytes(Path.Combine(All, Name)))
            Next
            ' Save all writes the three modules byte for byte and nothing else.
            Assert.Equal(3, Directory.GetFiles(All).Length)
        End Using
    End Sub

    <Fact>
    Public Sub RemoveAndInstallChangeThePhonesModules()
        Dim Cod As String = W.Put("new_app.cod", "new")
        ' DialogResult.Yes answers the remove confirmation.
        Using Main As IxveRen.Form1 = Connected("secret"), Answers As New Dialogs(DialogResult.Yes)
            Main.ReadFiles.PerformClick()
            Main.DataGridView1.ClearSelection()
            Main.DataGridView1.Rows(1).Selected = True
            Completes(Main.RemoveFilesWorker, AddressOf Main.RemoveCOD.PerformClick)
            Assert.Equal({"app_one.cod", "net_rim_bb_browser.cod"}, PhoneModules())
            ' The removed module also drops out of JavaLoaderBox without a new read.
            Assert.DoesNotContain("app_two", Main.JavaLoaderBox.Items.Cast(Of String)())
            Answers.Enqueue(Dialogs.PickFiles(Cod))
            Main.InstallCOD.PerformClick()
            Assert.Equal({"app_one.cod", "net_rim_bb_browser.cod", "new_app.cod"}, PhoneModules())
            Assert.Contains("new_app", Main.JavaLoaderBox.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub ADroppedFileThatIsNoCodIsRefused()
        Using Main As IxveRen.Form1 = Connected("secret"), Answers As New Dialogs()
            Main.InstallCODonDrag.Checked = True
            ' CodFiles_DragDrop is not public, so it is reached through reflection. With
            ' InstallCODonDrag ticked, a file that is not a .cod is refused and the phone keeps
            ' its 3 modules.
            Main.GetType().GetMethod("CodFiles_DragDrop", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Main, {Main.JavaLoaderBox, Drop({W.Put("notes.txt")})})
            Assert.Equal("Only .cod files can be installed on your BlackBerry.", Answers.Texts.Single())
            Assert.Equal(3, PhoneModules().Length)
        End Using
    End Sub

    <Fact>
    Public Sub TheEventLogIsReadSavedAndCleared()
        ' The queued results are used in order, first by the save and then by the clear.
        Using Main As IxveRen.Form1 = Connected("secret"), Answers As New Dialogs(DialogResult.OK, DialogResult.Yes)
            Completes(Main.ReadLogWorker, AddressOf Main.ReadEventLog.PerformClick)
            Assert.Contains("guid:2 Radio on", IxveRen.My.MyProject.Forms.EventLogs.EventLogBox.Text)
            IxveRen.My.MyProject.Forms.EventLogs.Hide()
            Completes(Main.SaveLogWorker, AddressOf Main.SaveEventLog.PerformClick)
            ' The saved log is a title line and a dashed line, then the log lines. The relative
            ' name places it in the current directory.
            Assert.Equal({"BlackBerry Event Log", "----------------------------", "guid:1 App started", "guid:2 Radio on"}, File.ReadAllLines("EventLog.txt"))
            Main.ClearEventLog.PerformClick()
            Assert.Equal("", File.ReadAllText(Path.Combine(W.Phone, "eventlog.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub ThirdPartyAppsAreSavedAndRestored()
        Dim Saved As String = NewFolder()
        Using Main As IxveRen.Form1 = Connected("secret"), Answers As New Dialogs()
            PickFolder(Main, Answers, Saved)
            Completes(Main.SaveAppsWorker, AddressOf Main.SaveApps.PerformClick)
            ' Only app_one and app_two are saved; net_rim_bb_browser.cod is left out.
            Assert.Equal({"app_one.cod", "app_two.cod"}, Directory.GetFiles(Saved).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
            File.Delete(Path.Combine(Modules, "app_one.cod"))
            File.Delete(Path.Combine(Modules, "app_two.cod"))
            PickFolder(Main, Answers, Saved)
            Completes(Main.RestoreAppsWorker, AddressOf Main.RestoreApps.PerformClick)
            ' Restore writes the saved bytes back ("two bytes two" for app_two), bringing the
            ' count back to 3.
            Assert.Equal("two bytes two", File.ReadAllText(Path.Combine(Modules, "app_two.cod")))
            Assert.Equal(3, PhoneModules().Length)
        End Using
    End Sub

    <Fact>
    Public Sub AWipeAnsweredNoChangesNothing()
        Using Main As IxveRen.Form1 = Connected("secret"), Answers As New Dialogs(DialogResult.No)
            Main.WipeDevice.PerformClick()
            Assert.Equal(3, PhoneModules().Length)
            ' Answering No leaves the modules in place and sets the status to say so.
            Assert.Equal("Nothing was changed on your BlackBerry.", Main.ToolStripStatusLabel1.Text)
        End Using
    End Sub
End Class
