Imports System.Threading
Imports System.ComponentModel
Imports Microsoft.VisualBasic.FileIO
Imports System.IO
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Select Options "

    'Removes All Langs
    Protected Sub RemoveLangs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveLangs.Click
        ' The box has already toggled when Click fires, so Checked holds the new state and the
        ' whole group follows it.
        If RemoveLangs.Checked = True Then
            RemoveAllLangs(True)
        ElseIf RemoveLangs.Checked = False Then
            RemoveAllLangs(False)
        End If
    End Sub
    'Verifies check/uncheck box
    Sub RemoveAllLangs(ByVal Variable As Boolean)
        ' Setting Checked from code raises CheckedChanged but not Click, so writing the master box
        ' here does not re-enter RemoveLangs_Click. It also lets SelectAll and SelectNone bring
        ' the master box into line with its group.
        RemoveLangs.Checked = Variable
        Afrikaans.Checked = Variable
        Arabic.Checked = Variable
        Basque.Checked = Variable
        Catalan.Checked = Variable
        Chinese.Checked = Variable
        Croatian.Checked = Variable
        Czech.Checked = Variable
        Danish.Checked = Variable
        Dutch.Checked = Variable
        French.Checked = Variable
        Galician.Checked = Variable
        German.Checked = Variable
        Greek.Checked = Variable
        Hebrew.Checked = Variable
        Hindi.Checked = Variable
        Hungarian.Checked = Variable
        Indonesian.Checked = Variable
        Italian.Checked = Variable
        Japanese.Checked = Variable
        Korean.Checked = Variable
        Norwegian.Checked = Variable
        Polish.Checked = Variable
        Portuguese.Checked = Variable
        Romanian.Checked = Variable
        Russian.Checked = Variable
        Spanish.Checked = Variable
        Swedish.Checked = Variable
        Thai.Checked = Variable
        Turkish.Checked = Variable
        UKEnglish.Checked = Variable
        Vietnamese.Checked = Variable
        ' Financial, Legal and Medical follow the language master as well, so ticking or clearing
        ' all languages also ticks or clears these three.
        Financial.Checked = Variable
        Legal.Checked = Variable
        Medical.Checked = Variable
    End Sub
    'Removes All Default Games
    Sub RemoveGames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveGames.Click
        ' Click fires after the toggle, so exactly one of these two branches runs.
        If RemoveGames.Checked = True Then
            RemoveAllGames(True)
        End If
        If RemoveGames.Checked = False Then
            RemoveAllGames(False)
        End If
    End Sub
    'Verifies check/uncheck box
    Sub RemoveAllGames(ByVal Variable As Boolean)
        ' Every game box, master included, ends up equal to Variable. A game added to the form
        ' must be listed here to follow the master.
        RemoveGames.Checked = Variable
        BlockBreaker.Checked = Variable
        Bejeweled.Checked = Variable
        Brickbreaker.Checked = Variable
        Klondike.Checked = Variable
        Monoply.Checked = Variable
        Peggle.Checked = Variable
        Sudoku.Checked = Variable
        Tetris.Checked = Variable
        Texas.Checked = Variable
        TheSims.Checked = Variable
        WordMole.Checked = Variable
    End Sub
    'Removes All Default Docs2Go
    Protected Sub RemoveDocsToGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveDocsToGo.Click
        If RemoveDocsToGo.Checked = True Then
            RemoveDocs2Go(True)
        End If
        If RemoveDocsToGo.Checked = False Then
            RemoveDocs2Go(False)
        End If
    End Sub
    'Verifies check/uncheck box
    Sub RemoveDocs2Go(ByVal Variable As Boolean)
        ' RemoveApps sets these same five boxes, so ticking or clearing the apps master also
        ' changes this group.
        RemoveDocsToGo.Checked = Variable
        PDFToGo.Checked = Variable
        SheetToGo.Checked = Variable
        SlideshowsToGo.Checked = Variable
        WordToGo.Checked = Variable
    End Sub
    'Removes All Default IM
    Protected Sub RemoveIM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveIM.Click
        If RemoveIM.Checked = True Then
            RemoveIMs(True)
        End If
        If RemoveIM.Checked = False Then
            RemoveIMs(False)
        End If
    End Sub
    'Verifies check/uncheck box
    Sub RemoveIMs(ByVal Variable As Boolean)
        RemoveIM.Checked = Variable
        AIM.Checked = Variable
        BBM.Checked = Variable
        Facebook.Checked = Variable
        Fetion.Checked = Variable
        Feeds.Checked = Variable
        Flickr.Checked = Variable
        Gmail.Checked = Variable
        Google.Checked = Variable
        ICQ.Checked = Variable
        MSN.Checked = Variable
        MySpace.Checked = Variable
        Twitter.Checked = Variable
        Yahoo.Checked = Variable
    End Sub
    'Removes All Default Fonts
    Protected Sub RemoveFonts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFonts.Click
        If RemoveFonts.Checked = True Then
            RemoveAllFonts(True)
        End If
        If RemoveFonts.Checked = False Then
            RemoveAllFonts(False)
        End If
    End Sub
    'Verifies check/uncheck box
    Sub RemoveAllFonts(ByVal Variable As Boolean)
        ' Latin is left out of the bulk assignment. It is cleared without a prompt but only ticked
        ' after the user confirms.
        RemoveFonts.Checked = Variable
        Arial.Checked = Variable
        ArabicFont.Checked = Variable
        Courier.Checked = Variable
        Emoji.Checked = Variable
        European.Checked = Variable
        Georgia.Checked = Variable
        GlobalFont.Checked = Variable
        Indic.Checked = Variable
        JapaneseFont.Checked = Variable
        Misc.Checked = Variable
        Monotype.Checked = Variable
        Tahoma.Checked = Variable
        ThaiFont.Checked = Variable
        Times.Checked = Variable
        Trebuchet.Checked = Variable
        Verdana.Checked = Variable
        ' Clearing returns here, so SelectNone never shows the Latin prompt and leaves the status
        ' label alone.
        If Variable = False Then
            Latin.Checked = Variable
            Return
        End If
        Dim MessageBoxVariable As MsgBoxResult
        Dim MsgBoxStyleVariable As MsgBoxStyle
        Dim MessageBoxTitleVariable As String
        Dim MessageBoxTextVariable As String
        MessageBoxTextVariable = "This is the default BlackBerry font. Removal may result in undesired effecs. Are you sure you would like to remove the Latin Truetype font?"
        MessageBoxTitleVariable = "Remove Default Font?"
        ' DefaultButton2 makes No the default, so pressing Enter keeps Latin unticked.
        MsgBoxStyleVariable = MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical
        MessageBoxVariable = MsgBox(MessageBoxTextVariable, MsgBoxStyleVariable, MessageBoxTitleVariable)
        ' A No answer clears Latin even if it had been ticked by hand before.
        If MessageBoxVariable = MsgBoxResult.Yes Then
            Latin.Checked = True
            ToolStripStatusLabel1.Text = "Latin Truetype font has been selected."
        Else
            Latin.Checked = False
            ToolStripStatusLabel1.Text = "Latin Truetype font has not been selected."
        End If
    End Sub
    'Removes Default Media
    Protected Sub RemoveMedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveMedia.Click
        If RemoveMedia.Checked = True Then
            RemoveDefault(True)
        End If
        If RemoveMedia.Checked = False Then
            RemoveDefault(False)
        End If
    End Sub
    'Verifies check/uncheck box
    Sub RemoveDefault(ByVal Variable As Boolean)
        ' Ringtones is handled like Latin in the font group: cleared directly, and ticked only on
        ' a Yes to the prompt below.
        RemoveMedia.Checked = Variable
        Backgrounds.Checked = Variable
        Music.Checked = Variable
        Themes.Checked = Variable
        Videos.Checked = Variable
        ' Return skips the prompt and the status message when clearing.
        If Variable = False Then
            Ringtones.Checked = Variable
            Return
        End If
        Dim MessageBoxVariable As MsgBoxResult
        Dim MsgBoxStyleVariable As MsgBoxStyle
        Dim MessageBoxTitleVariable As String
        Dim MessageBoxTextVariable As String
        MessageBoxTextVariable = "Would you also like to remove the Default Ringtones?"
        MessageBoxTitleVariable = "Remove Default Ringtones?"
        ' No is the default button here too, so Enter leaves Ringtones unticked.
        MsgBoxStyleVariable = MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical
        MessageBoxVariable = MsgBox(MessageBoxTextVariable, MsgBoxStyleVariable, MessageBoxTitleVariable)
        ' A No answer clears Ringtones even if it had been ticked by hand before.
        If MessageBoxVariable = MsgBoxResult.Yes Then
            Ringtones.Checked = True
            ToolStripStatusLabel1.Text = "All options have been selected."
        Else
            Ringtones.Checked = False
            ToolStripStatusLabel1.Text = "All options have been selected except for the what you've said no to."
        End If
    End Sub
    'Removes All Default Apps
    Protected Sub RemoveAllApps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllApps.Click
        If RemoveAllApps.Checked = True Then
            RemoveApps(True)
        ElseIf RemoveAllApps.Checked = False Then
            RemoveApps(False)
        End If
    End Sub
    'Verifies check/uncheck box
    Sub RemoveApps(ByVal Variable As Boolean)
        ' This list repeats the Docs To Go master and its four boxes from RemoveDocs2Go. Keep both
        ' lists in step when Docs To Go items change.
        RemoveAllApps.Checked = Variable
        AppWorld.Checked = Variable
        DeviceAnalyzer.Checked = Variable
        Maps.Checked = Variable
        MobileConf.Checked = Variable
        News.Checked = Variable
        Plans.Checked = Variable
        Podcasts.Checked = Variable
        BBProtect.Checked = Variable
        BBRadio.Checked = Variable
        Amazon.Checked = Variable
        AppCenter.Checked = Variable
        ATTHotSpot.Checked = Variable
        Backup.Checked = Variable
        BBMMusic.Checked = Variable
        CityID.Checked = Variable
        ChineseDictionary.Checked = Variable
        RemoveDocsToGo.Checked = Variable
        PDFToGo.Checked = Variable
        SheetToGo.Checked = Variable
        SlideshowsToGo.Checked = Variable
        WordToGo.Checked = Variable
        DoDCerts.Checked = Variable
        ShrinkEventLog.Checked = Variable
        G3eWalk.Checked = Variable
        HelpFiles.Checked = Variable
        ITPolicyViewer.Checked = Variable
        LunarCalendar.Checked = Variable
        MemoPad.Checked = Variable
        MobileReader.Checked = Variable
        MobileMarket.Checked = Variable
        MusicCN.Checked = Variable
        Movitalk.Checked = Variable
        MyFaves.Checked = Variable
        Stock.Checked = Variable
        PassApps.Checked = Variable
        PIMClient.Checked = Variable
        SetupWiz.Checked = Variable
        Slacker.Checked = Variable
        SuretypeT12.Checked = Variable
        SMime.Checked = Variable
        MobileBackup.Checked = Variable
        TMONameID.Checked = Variable
        Tasks.Checked = Variable
        TeleNav.Checked = Variable
        TTY.Checked = Variable
        VcastMusic.Checked = Variable
        Vcast.Checked = Variable
        VZWNameID.Checked = Variable
        VZWPTT.Checked = Variable
        VVM.Checked = Variable
        Vodafone.Checked = Variable
        VNR.Checked = Variable
        VAD.Checked = Variable
        VZNav.Checked = Variable
        Wikitude.Checked = Variable
        YouTube.Checked = Variable
    End Sub
    'Select All Button
    Protected Sub SelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAll.Click
        ' Ticking everything shows two prompts, Ringtones first from RemoveDefault and then Latin
        ' from RemoveAllFonts. The status label ends with the Latin message because it is written
        ' last.
        RemoveAllLangs(True)
        RemoveApps(True)
        ' The Docs To Go boxes were already ticked by RemoveApps; this call sets them again to the
        ' same value.
        RemoveDocs2Go(True)
        RemoveIMs(True)
        RemoveDefault(True)
        RemoveAllFonts(True)
        RemoveAllGames(True)
    End Sub
    'Select None Button
    Protected Sub SelectNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectNone.Click
        ' Order does not matter here because no clearing path shows a prompt. The status text is
        ' set last so nothing overwrites it.
        RemoveAllLangs(False)
        RemoveApps(False)
        RemoveDocs2Go(False)
        RemoveIMs(False)
        RemoveAllFonts(False)
        RemoveAllGames(False)
        RemoveDefault(False)
        ToolStripStatusLabel1.Text = "All options have been deselected."
    End Sub
#End Region

#Region " Shrink OS Stuff "
    Sub Shrink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shrink.Click
        ShrinkInitiate()
    End Sub
    Sub ShrinkInitiate()
        ' Only a blank path and six exact loader folder paths are refused. The compare is a plain
        ' string match, so a trailing backslash or a drive other than C, D or E gets through.
        If String.IsNullOrEmpty(OSFolder.Text) Then
            MsgBox("You must place this .exe in your OS's Install folder and check the box below Browse. Otherwise, you must click Browse and choose the OS folder you would like Shrunk.")
            ToolStripStatusLabel1.Text = "Make sure you place this!"
        ElseIf OSFolder.Text = "C:\Program Files (x86)\Common Files\Research In Motion\Shared\Loader Files" Then
            MsgBox("Make sure you choose your OS's install folder!")
            ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
        ElseIf OSFolder.Text = "C:\Program Files\Common Files\Research In Motion\Shared\Loader Files" Then
            MsgBox("Make sure you choose your OS's install folder!")
            ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
        ElseIf OSFolder.Text = "D:\Program Files (x86)\Common Files\Research In Motion\Shared\Loader Files" Then
            MsgBox("Make sure you choose your OS's install folder!")
            ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
        ElseIf OSFolder.Text = "D:\Program Files\Common Files\Research In Motion\Shared\Loader Files" Then
            MsgBox("Make sure you choose your OS's install folder!")
            ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
        ElseIf OSFolder.Text = "E:\Program Files (x86)\Common Files\Research In Motion\Shared\Loader Files" Then
            MsgBox("Make sure you choose your OS's install folder!")
            ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
        ElseIf OSFolder.Text = "E:\Program Files\Common Files\Research In Motion\Shared\Loader Files" Then
            MsgBox("Make sure you choose your OS's install folder!")
            ToolStripStatusLabel1.Text = "Make sure you choose your OS's install folder!"
        Else
            ' RunWorkerAsync throws InvalidOperationException while the worker is still running,
            ' so a second request is dropped here.
            If ShrinkOSWorker.IsBusy Then Return
            ShrinkOSWorker.RunWorkerAsync()
            ' The button and wait cursor change only after the worker has started; nothing in this
            ' method turns them back.
            Shrink.Enabled = False
            UseWaitCursor = True
        End If
    End Sub
    Sub MovingFiles(ByVal SearchString As String, ByVal Command As String)
        ' Paths come from My.Settings.InstallDir, not from the OSFolder text box, and each
        ' subfolder is appended with a leading backslash, so InstallDir is used without a trailing
        ' separator.
        Dim InDir As String = My.Settings.InstallDir
        ' SearchString is a wildcard pattern for GetFiles, and only the top level of each folder
        ' is searched. Command picks the direction; any other value does nothing.
        If Command = "Shrink" Then
            ' GetFiles returns a finished collection, so moving files while looping over it does
            ' not disturb the loop.
            For Each Files As String In My.Computer.FileSystem.GetFiles(InDir + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, SearchString)
                Dim _FileInfo As New IO.FileInfo(Files)
                ' Overwrite is True, so a file of the same name already in RemovedFiles is
                ' replaced.
                My.Computer.FileSystem.MoveFile(Files, InDir + "\Java\RemovedFiles\" + _FileInfo.Name, True)
            Next
            Return
        End If
        ' ShrinkALX reads the install folder root rather than the Java folder.
        If Command = "ShrinkALX" Then
            ' Files from the install folder root land in the same RemovedFiles folder as the Java
            ' files, so names from both places share one holding folder and can replace each
            ' other.
            For Each Files2 As String In My.Computer.FileSystem.GetFiles(InDir + "\", FileIO.SearchOption.SearchTopLevelOnly, SearchString)
                Dim _FileInfo2 As New IO.FileInfo(Files2)
                My.Computer.FileSystem.MoveFile(Files2, InDir + "\Java\RemovedFiles\" + _FileInfo2.Name, True)
            Next
            Return
        End If
        If Command = "PutBack" Then
            ' PutBack and PutBackALX read the same holding folder, so only SearchString decides
            ' which files return to Java here. A pattern that also matches files taken from the
            ' install folder root would move those into Java.
            For Each Files3 As String In My.Computer.FileSystem.GetFiles(InDir + "\Java\RemovedFiles\", FileIO.SearchOption.SearchTopLevelOnly, SearchString)
                Dim _FileInfo3 As New IO.FileInfo(Files3)
                My.Computer.FileSystem.MoveFile(Files3, InDir + "\Java\" + _FileInfo3.Name, True)
            Next
            Return
        End If
        If Command = "PutBackALX" Then
            For Each Files4 As String In My.Computer.FileSystem.GetFiles(InDir + "\Java\RemovedFiles\", FileIO.SearchOption.SearchTopLevelOnly, SearchString)
                Dim _FileInfo4 As New IO.FileInfo(Files4)
                ' Returning files go to the install folder root and replace any file of the same
                ' name there.
                My.Computer.FileSystem.MoveFile(Files4, InDir + "\" + _FileInfo4.Name, True)
            Next
            Return
        End If
        If Command = "LiveShrink" Then
            ' Only names that match a whole item in JavaLoaderBox are recorded.
            If JavaLoaderBox.Items.Contains(SearchString) = True Then
                ' A name already recorded whole is not recorded twice.
                If My.Settings.CodList.Split(" "c).Contains(SearchString) Then Return
                ' New names go in front, separated by a space: with CodList "x.cod", adding
                ' "a.cod" gives "a.cod x.cod".
                My.Settings.CodList = SearchString + " " + My.Settings.CodList
            End If
        End If
    End Sub
#End Region

End Class
