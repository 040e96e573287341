Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "OS folder"
    Private Sub Browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse.Click
        FolderBrowserDialog1.Description = "Navigate to your OS folder:"
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' Trailing separators are trimmed because the worker appends "\Java\RemovedFiles\"
            ' with its own leading backslash. For example, C:\OS\ is stored as C:\OS.
            OSFolder.Text = FolderBrowserDialog1.SelectedPath.TrimEnd("\"c, "/"c)
            My.Settings.InstallDir = OSFolder.Text
            ToolStripStatusLabel1.Text = "OS folder selected."
        End If
    End Sub

    Private Sub RefreshFolders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshFolders.Click
        FillOSFolders()
    End Sub

    ''' <summary>
    ''' Lists the program's own folder and the OS folders under RIM's Loader Files folder, and
    ''' selects the one chosen last time (else the first).
    ''' </summary>
    Sub FillOSFolders()
        ' Found is Nothing when the folder cannot be located. LoaderDir then falls back to the
        ' built path, but no OS subfolders are listed.
        Dim Found As String = FindInProgramFiles(LoaderFilesFolder)
        My.Settings.LoaderDir = If(Found, ProgramFolders(1) & LoaderFilesFolder)
        OSFolderBox.Items.Clear()
        ' Index 0 is a fixed entry that OSFolderBox_SelectedIndexChanged maps to the program's
        ' startup folder, not to a loader subfolder.
        OSFolderBox.Items.Add("Current OS Folder")
        If Found IsNot Nothing Then
            For Each Folder As DirectoryInfo In New DirectoryInfo(Found).GetDirectories()
                OSFolderBox.Items.Add(Folder.Name)
            Next
        End If
        ' IndexOf gives -1 when the saved name is no longer listed, and Math.Max turns that into
        ' 0. Setting the index raises SelectedIndexChanged, which fills OSFolder and the settings.
        OSFolderBox.SelectedIndex = Math.Max(OSFolderBox.Items.IndexOf(My.Settings.OSFolderBox), 0)
    End Sub

    Private Sub OSFolderBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OSFolderBox.SelectedIndexChanged
        ' Items.Clear in FillOSFolders leaves no selection and raises this event with index -1, so
        ' the method returns before SelectedItem is read.
        If OSFolderBox.SelectedIndex < 0 Then Return
        If OSFolderBox.SelectedIndex = 0 Then
            OSFolder.Text = Application.StartupPath
        Else
            ' The folder name is appended to LoaderDir with no separator added, so LoaderDir has
            ' to end in one.
            OSFolder.Text = My.Settings.LoaderDir & OSFolderBox.SelectedItem.ToString()
        End If
        My.Settings.InstallDir = OSFolder.Text
        ' FillOSFolders looks up this stored item text to restore the selection on the next fill.
        My.Settings.OSFolderBox = OSFolderBox.SelectedItem.ToString()
        ' The OfflineMode handler is re-run only while that box is ticked, after the new folder is
        ' saved.
        If OfflineMode.Checked Then OfflineMode_CheckedChanged(OfflineMode, EventArgs.Empty)
    End Sub
#End Region

#Region "Shrink"
    Private Sub ShrinkOSWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles ShrinkOSWorker.RunWorkerCompleted
        ' The controls are reset before the error test, so the button, cursor and marquee come
        ' back whether the shrink failed or finished.
        Shrink.Enabled = True
        UseWaitCursor = False
        ShrinkProgressBar.MarqueeAnimationSpeed = 0
        ' e.Error carries any exception thrown in ShrinkOSWorker_DoWork. On failure the size check
        ' and the follow-up actions are skipped.
        If e.Error IsNot Nothing Then
            ToolStripStatusLabel1.Text = "Your OS could not be shrunk: " & e.Error.Message
            MsgBox("Your OS could not be shrunk: " & e.Error.Message)
            Return
        End If
        ' DoWork called GetFolderSize with False before moving files, and this call with True runs
        ' after the moves.
        GetFolderSize(OSFolder.Text + "/Java/", True)
        ToolStripStatusLabel1.Text = "Your OS has been shrunk!"
        MsgBox("Your OS has been shrunk!")
        ' The optional steps run in a fixed order: save settings, launch the loader, then tweet.
        If SaveSettingsOnShrinkToolStripMenuItem.Checked Then SaveSettingsToFile()
        If LaunchLoaderAfterShrinkToolStripMenuItem.Checked Then LaunchAppLoader()
        If AutoTweetToolStripMenuItem1.Checked Then TweetShrink_Click(TweetShrink, EventArgs.Empty)
    End Sub

    Private Sub TweetShrink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TweetShrink.Click
        ' Text is the form's caption. Both sizes are read from settings and are not set here.
        Tweet("I just shrunk my BlackBerry OS from " & My.Settings.TweetSize & " to " & My.Settings.TweetShrunkSize & " with " & Text & "!")
    End Sub

    Private Sub Putitback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Putitback.Click
        Dim Removed As String = My.Settings.InstallDir & "\Java\RemovedFiles\"
        ' Only files directly inside RemovedFiles are counted, so a folder holding just subfolders
        ' is treated as empty.
        If Not Directory.Exists(Removed) OrElse Directory.GetFiles(Removed).Length = 0 Then
            ToolStripStatusLabel1.Text = "There is nothing to put back."
            MsgBox("There is nothing to put back.")
            Return
        End If
        ' The *.alx pass runs first with its own mode, before the catch-all * pass.
        MovingFiles("*.alx", "PutBackALX")
        MovingFiles("*", "PutBack")
        ToolStripStatusLabel1.Text = "Your removed files have been put back."
        MsgBox("Your removed files have been put back.")
    End Sub

    Private Sub CustomShrink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomShrink.Click
        CustomGroupBox.Visible = True
    End Sub

    Private Sub CustomShrinkBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomShrinkBox.Click
        ' The box is cleared only while it still shows the exact prompt. The worker also skips
        ' this same text.
        If CustomShrinkBox.Text = "Enter your custom shrinking items, seperated by line. Example: net_rim_bb_*" Then CustomShrinkBox.Text = ""
    End Sub

    Private Sub CustomShrinkOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomShrinkOK.Click
        ' Nothing is moved here. The worker reads CustomShrinkBox.Lines at the next shrink.
        CustomGroupBox.Visible = False
        ToolStripStatusLabel1.Text = "Your custom shrink list will be used on the next shrink."
    End Sub

    Private Sub LiveShrinkInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiveShrinkInfo.Click
        MsgBox("Live Shrink erases the ticked modules straight from the BlackBerry connected by USB, through JavaLoader and the password under Phone Tools, without reinstalling the OS.", MsgBoxStyle.Information, "Live Shrink")
    End Sub

    Private Sub Loader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loader1.Click, Loader.Click, LaunchLoaderToolStripMenuItem.Click
        LaunchAppLoader()
    End Sub
#End Region

#Region "Shrink-A-OS menu"
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        ' That handler receives the menu item, not the button, as sender.
        SelectAll_Click(sender, e)
    End Sub

    Private Sub SelectNoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectNoneToolStripMenuItem.Click
        SelectNone_Click(sender, e)
    End Sub

    Private Sub ShrinkMyOSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShrinkMyOSToolStripMenuItem.Click
        ShrinkInitiate()
    End Sub

    Private Sub ShrinkTick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAdvancedShrinkOptionsToolStripMenuItem.Click, AutoTweetToolStripMenuItem1.Click, LaunchLoaderAfterShrinkToolStripMenuItem.Click, SaveSettingsOnShrinkToolStripMenuItem.Click
        ' Checked is flipped by hand, and the change raises CheckedChanged, which
        ' ShrinkTick_CheckedChanged handles.
        CType(sender, ToolStripMenuItem).Checked = Not CType(sender, ToolStripMenuItem).Checked
    End Sub

    Private Sub ShrinkTick_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAdvancedShrinkOptionsToolStripMenuItem.CheckedChanged, AutoTweetToolStripMenuItem1.CheckedChanged, LaunchLoaderAfterShrinkToolStripMenuItem.CheckedChanged, SaveSettingsOnShrinkToolStripMenuItem.CheckedChanged
        ' All four settings are rewritten whichever item changed, so they always match the four
        ' menu items.
        Advanced.Visible = ShowAdvancedShrinkOptionsToolStripMenuItem.Checked
        My.Settings.ShowOverTheTop = ShowAdvancedShrinkOptionsToolStripMenuItem.Checked
        My.Settings.AutoTweet = AutoTweetToolStripMenuItem1.Checked
        My.Settings.AutoLoader = LaunchLoaderAfterShrinkToolStripMenuItem.Checked
        My.Settings.SaveSettingsOnShrink = SaveSettingsOnShrinkToolStripMenuItem.Checked
    End Sub

    Private Sub SaveAllSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAllSettingsToolStripMenuItem.Click
        ' The two settings menu items reuse the Save and Load button handlers, passing the menu
        ' item as sender.
        SaveShrink_Click(sender, e)
    End Sub

    Private Sub LoadAllSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadAllSettingsToolStripMenuItem.Click
        LoadShrink_Click(sender, e)
    End Sub
#End Region

End Class
