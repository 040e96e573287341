''' <summary>
''' Checks what the main form shows when it starts and what its start page, help link and menus do.
''' Each test first creates a World, which resets settings and points the current folder and
''' environment at a fresh temporary folder. It then opens the form through StartForm, the same way
''' the program starts it. Help, update and web links are checked through the HowTo form, the web
''' server and the launch log.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheProgramsStartOpensForm1WithItsNineTabs()
        ' Created only for its side effects: reset settings, a fresh current folder and the
        ' environment it sets.
        Dim W As New World()
        Using Main As IxveRen.Form1 = StartForm()
            ' Tab order matters: EachStartButtonSelectsItsTab maps each start button to index i +
            ' 1 of this list.
            Assert.Equal({"Start", "Shrink-A-OS", "Create-A-JAD", "OTA Downloader", "Build-A-Hybrid", "Install-A-Hybrid", "Phone Tools", "PlayBook", "Other"}, Main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub TheFormLoadsTheSettingsItWasClosedWith()
        Dim W As New World()
        ' Set after World resets the settings and before StartForm, so Form1 reads these values
        ' while it loads.
        With IxveRen.My.MySettings.Default
            .OnTop = True
            .StartOtherTab = True
            .BlackPinkTheme = True
            .RememberIP = True
            .PlayBookIP = "10.1.2.3"
        End With
        Using Main As IxveRen.Form1 = StartForm()
            Assert.True(Main.TopMost)
            Assert.True(Main.AlwaysOnTopToolStripMenuItem.Checked)
            Assert.Same(Main.OtherTab, Main.TabControl1.SelectedTab)
            Assert.True(Main.OtherToolStripMenuItem.Checked)
            Assert.True(Main.BlackPinkToolStripMenuItem.Checked)
            Assert.False(Main.DefaultToolStripMenuItem.Checked)
            Assert.Equal(Color.Black, Main.ShrinkTab.BackColor)
            Assert.Equal("10.1.2.3", Main.PlayBookIP.Text)
            ' DeviceComboBox is not among the saved values and still starts on its placeholder.
            Assert.Equal("Choose Device", Main.DeviceComboBox.SelectedItem)
        End Using
    End Sub

    <Fact>
    Public Sub EachStartButtonSelectsItsTab()
        Dim W As New World()
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs()
            ' Eight buttons for the eight tabs after Start. StartPlayBook, at i = 6, must select
            ' index 7.
            Dim Buttons As Button() = {Main.StartShrink, Main.StartCAJ, Main.StartOTA, Main.StartBaH, Main.StartIaH, Main.StartTools, Main.StartPlayBook, Main.StartOther}
            For i As Integer = 0 To Buttons.Length - 1
                ' Resetting to Start each time makes a button that does nothing fail, instead of
                ' passing on the previous selection.
                Main.TabControl1.SelectedIndex = 0
                Buttons(i).PerformClick()
                Assert.Equal(i + 1, Main.TabControl1.SelectedIndex)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AHelpLinkOpensHowToOnItsTabsPage()
        Dim W As New World()
        Using Main As IxveRen.Form1 = StartForm()
            ' Passes the PlayBookHelp link's first link; the handler shows the shared HowTo
            ' instance on the matching tab.
            Main.GetType().GetMethod("Help_LinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Main, {Main.PlayBookHelp, New LinkLabelLinkClickedEventArgs(Main.PlayBookHelp.Links(0))})
            Assert.True(IxveRen.My.MyProject.Forms.HowTo.Visible)
            Assert.Equal("PlayBook", IxveRen.My.MyProject.Forms.HowTo.HowToTabs.SelectedTab.Text)
            ' HowTo is a My.Forms default instance shared across tests, so it is hidden again
            ' here.
            IxveRen.My.MyProject.Forms.HowTo.Hide()
        End Using
    End Sub

    <Theory>
    <InlineData("IxveRen 99.1.0.0 is out", "Version 99.1.0.0 is available")>
    <InlineData("IxveRen 1.0.0.0", "You have the latest version")>
    Public Sub TheUpdateCheckComparesTheDownloadPagesVersion(ByVal Page As String, ByVal Expected As String)
        Dim W As New World()
        Serve("www.tool-downloads.example/downloads.php", Page)
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs(DialogResult.No)
            Main.CheckForUpdatesToolStripMenuItem.PerformClick()
            WaitFor(Function() Answers.Texts.Count > 0)
            Assert.StartsWith(Expected, Answers.Texts(0))
        End Using
    End Sub

    <Fact>
    Public Sub AWebMenuItemOpensItsPageThroughExplorer()
        Dim W As New World()
        Using Main As IxveRen.Form1 = StartForm()
            Main.ForumsToolStripMenuItem.PerformClick()
            ' Waiting on the log lets each launch be written before the full command lines are
            ' checked.
            WaitFor(Function() W.Launches().Contains("forum"))
            Main.TwitterToolStripMenuItem.PerformClick()
            WaitFor(Function() W.Launches().Contains("twitter"))
            Assert.Contains("explorer http://www.tool-downloads.example/forum.php", W.Launches())
            Assert.Contains("explorer http://twitter.com/sellevik", W.Launches())
        End Using
    End Sub
End Class
