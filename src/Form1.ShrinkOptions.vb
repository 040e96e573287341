' Keeps groups of removal check boxes on the form in step with their master boxes, starts a
' background shrink of a chosen folder, and moves matched files into and out of a parking folder.
' Each master box's Click handler passes its new state to a setter, which writes that state to the
' master and to every box in its group; SelectAll and SelectNone run all the setters at once. The
' font and media setters ask before ticking one item each and report the answer in the status
' label. ShrinkInitiate checks the chosen folder and starts ShrinkOSWorker, and MovingFiles moves
' files under My.Settings.InstallDir or records names in My.Settings.CodList, depending on its
' command string.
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
        ' Both branches pass on the box's own state, so a click sets every language box to
        ' whatever the master now shows. Setting Checked in code does not raise Click, so the
        ' setter's write back to RemoveLangs does not re-enter this handler.
        If RemoveLangs.Checked = True Then
            RemoveAllLangs(True)
        ElseIf RemoveLangs.Checked = False Then
            RemoveAllLangs(False)
        End If
    End Sub
    'Verifies check/uncheck box
    Sub RemoveAllLangs(ByVal Ticked As Boolean)
        ' The master is written too, so that calls from SelectAll or SelectNone, which never click
        ' it, leave it matching its children. After this sub, every box listed here equals Ticked.
        RemoveLangs.Checked = Ticked
        Afrikaans.Checked = Ticked
        Arabic.Checked = Ticked
        Basque.Checked = Ticked
        Catalan.Checked = Ticked
        Chinese.Checked = Ticked
        Croatian.Checked = Ticked
        Czech.Checked = Ticked
        Danish.Checked = Ticked
        Dutch.Checked = Ticked
        French.Checked = Ticked
        Galician.Checked = Ticked
        German.Checked = Ticked
        Greek.Checked = Ticked
        Hebrew.Checked = Ticked
        Hindi.Checked = Ticked
        Hungarian.Checked = Ticked
        Indonesian.Checked = Ticked
        Italian.Checked = Ticked
        Japanese.Checked = Ticked
        Korean.Checked = Ticked
        Norwegian.Checked = Ticked
        Polish.Checked = Ticked
        Portuguese.Checked = Ticked
        Romanian.Checked = Ticked
        Russian.Checked = Ticked
        Spanish.Checked = Ticked
        Swedish.Checked = Ticked
        Thai.Checked = Ticked
        Turkish.Checked = Ticked
        UKEnglish.Checked = Ticked
        Vietnamese.Checked = Ticked
        Financial.Checked = Ticked
        Legal.Checked = Ticked
        Medical.Checked = Ticked
    End Sub
    'Removes All Default Games
    Sub RemoveGames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveGames.Click
        ' The two separate Ifs cover True and False, so each click makes exactly one setter call.
        If RemoveGames.Checked = True Then
            RemoveAllGames(True)
        End If
        If RemoveGames.Checked = False Then
            RemoveAllGames(False)
        End If
    End Sub
    'Verifies check/uncheck box
    Sub RemoveAllGames(ByVal Ticked As Boolean)
        ' Every game box, master included, ends up equal to Ticked. A game added to the form
        ' must be listed here to follow the master.
        RemoveGames.Checked = Ticked
        BlockBreaker.Checked = Ticked
        Bejeweled.Checked = Ticked
        Brickbreaker.Checked = Ticked
        Klondike.Checked = Ticked
        Monoply.Checked = Ticked
        Peggle.Checked = Ticked
        Sudoku.Checked = Ticked
        Tetris.Checked = Ticked
        Texas.Checked = Ticked
        TheSims.Checked = Ticked
        WordMole.Checked = Ticked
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
    Sub RemoveDocs2Go(ByVal Ticked As Boolean)
        ' RemoveApps also writes these five boxes, so the state they keep comes from whichever of
        ' the two setters ran last. SelectAll and SelectNone pass the same value to both, so no
        ' conflict arises there.
        RemoveDocsToGo.Checked = Ticked
        PDFToGo.Checked = Ticked
        SheetToGo.Checked = Ticked
        SlideshowsToGo.Checked = Ticked
        WordToGo.Checked = Ticked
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
    Sub RemoveIMs(ByVal Ticked As Boolean)
        ' Like the other group setters, this writes no status text, so the label keeps whatever an
        ' earlier step put there.
        RemoveIM.Checked = Ticked
        AIM.Checked = Ticked
        BBM.Checked = Ticked
        Facebook.Checked = Ticked
        Fetion.Checked = Ticked
        Feeds.Checked = Ticked
        Flickr.Checked = Ticked
        Gmail.Checked = Ticked
        Google.Checked = Ticked
        ICQ.Checked = Ticked
        MSN.Checked = Ticked
        MySpace.Checked = Ticked
        Twitter.Checked = Ticked
        Yahoo.Checked = Ticked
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
    Sub RemoveAllFonts(ByVal Ticked As Boolean)
        RemoveFonts.Checked = Ticked
        Arial.Checked = Ticked
        ArabicFont.Checked = Ticked
        Courier.Checked = Ticked
        Emoji.Checked = Ticked
        European.Checked = Ticked
        Georgia.Checked = Ticked
        GlobalFont.Checked = Ticked
        Indic.Checked = Ticked
        JapaneseFont.Checked = Ticked
        Misc.Checked = Ticked
        Monotype.Checked = Ticked
        Tahoma.Checked = Ticked
        ThaiFont.Checked = Ticked
        Times.Checked = Ticked
        Trebuchet.Checked = Ticked
        Verdana.Checked = Ticked
        ' Unticking clears Latin with no prompt. Only ticking asks, which is why Latin is left out
        ' of the plain list above.
        If Ticked = False Then
            Latin.Checked = Ticked
            Return
        End If
        Dim MessageBoxVariable As MsgBoxResult
        Dim MsgBoxStyleVariable As MsgBoxStyle
        Dim MessageBoxTitleVariable As String
        Dim MessageBoxTextVariable As String
        MessageBoxTextVariable = "This is the default BlackBerry font. Removal may result in undesired effecs. Are you sure you would like to remove the Latin Truetype font?"
        MessageBoxTitleVariable = "Remove Default Font?"
        ' DefaultButton2 makes No the default button, so pressing Enter leaves Latin unticked.
        MsgBoxStyleVariable = MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical
        MessageBoxVariable = MsgBox(MessageBoxTextVariable, MsgBoxStyleVariable, MessageBoxTitleVariable)
        ' The answer alone sets Latin and overwrites any earlier state, and the status label
        ' reports which way it went.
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
    Sub RemoveDefault(ByVal Ticked As Boolean)
        RemoveMedia.Checked = Ticked
        Backgrounds.Checked = Ticked
        Music.Checked = Ticked
        Themes.Checked = Ticked
        Videos.Checked = Ticked
        ' This follows the same pattern as the fonts: Ringtones is cleared silently when unticking
        ' and needs a Yes when ticking.
        If Ticked = False Then
            Ringtones.Checked = Ticked
            Return
        End If
        Dim MessageBoxVariable As MsgBoxResult
        Dim MsgBoxStyleVariable As MsgBoxStyle
        Dim MessageBoxTitleVariable As String
        Dim MessageBoxTextVariable As String
        MessageBoxTextVariable = "Would you also like to remove the Default Ringtones?"
        MessageBoxTitleVariable = "Remove Default Ringtones?"
        MsgBoxStyleVariable = MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical
        MessageBoxVariable = MsgBox(MessageBoxTextVariable, MsgBoxStyleVariable, MessageBoxTitleVariable)
        ' Both answers leave the other media boxes ticked; only Ringtones and the status text
        ' depend on the reply.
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
    Sub RemoveApps(ByVal Ticked As Boolean)
        ' Besides the app boxes, this also sets RemoveDocsToGo and its four children, so ticking
        ' the apps master ticks that whole group as well.
        RemoveAllApps.Checked = Ticked
        AppWorld.Checked = Ticked
        DeviceAnalyzer.Checked = Ticked
        Maps.Checked = Ticked
        MobileConf.Checked = Ticked
        News.Checked = Ticked
        Plans.Checked = Ticked
        Podcasts.Checked = Ticked
        BBProtect.Checked = Ticked
        BBRadio.Checked = Ticked
        Amazon.Checked = Ticked
        AppCenter.Checked = Ticked
        ATTHotSpot.Checked = Ticked
        Backup.Checked = Ticked
        BBMMusic.Checked = Ticked
        CityID.Checked = Ticked
        ChineseDictionary.Checked = Ticked
        RemoveDocsToGo.Checked = Ticked
        PDFToGo.Checked = Ticked
        SheetToGo.Checked = Ticked
        SlideshowsToGo.Checked = Ticked
        WordToGo.Checked = Ticked
        DoDCerts.Checked = Ticked
        ShrinkEventLog.Checked = Ticked
        G3eWalk.Checked = Ticked
        HelpFiles.Checked = Ticked
        ITPolicyViewer.Checked = Ticked
        LunarCalendar.Checked = Ticked
        MemoPad.Checked = Ticked
        MobileReader.Checked = Ticked
        MobileMarket.Checked = Ticked
        MusicCN.Checked = Ticked
        Movitalk.Checked = Ticked
        MyFaves.Checked = Ticked
        Stock.Checked = Ticked
        PassApps.Checked = Ticked
        PIMClient.Checked = Ticked
        SetupWiz.Checked = Ticked
        Slacker.Checked = Ticked
        SuretypeT12.Checked = Ticked
        SMime.Checked = Ticked
        MobileBackup.Checked = Ticked
        TMONameID.Checked = Ticked
        Tasks.Checked = Ticked
        TeleNav.Checked = Ticked
        TTY.Checked = Ticked
        VcastMusic.Checked = Ticked
        Vcast.Checked = Ticked
        VZWNameID.Checked = Ticked
        VZWPTT.Checked = Ticked
        VVM.Checked = Ticked
        Vodafone.Checked = Ticked
        VNR.Checked = Ticked
        VAD.Checked = Ticked
        VZNav.Checked = Ticked
        Wikitude.Checked = Ticked
        YouTube.Checked = Ticked
    End Sub
    'Select All Button
    Protected Sub SelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAll.Click
        ' The setters run in this order, so RemoveDefault and then RemoveAllFonts each show a
        ' prompt. Select All therefore asks about ringtones first and Latin second. The status
        ' label ends with the Latin answer, because the font setter writes it last.
        RemoveAllLangs(True)
        RemoveApps(True)
        RemoveDocs2Go(True)
        RemoveIMs(True)
        RemoveDefault(True)
        RemoveAllFonts(True)
        RemoveAllGames(True)
    End Sub
    'Select None Button
    Protected Sub SelectNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectNone.Click
        RemoveAllLangs(False)
        RemoveApps(False)
        RemoveDocs2Go(False)
        RemoveIMs(False)
        RemoveAllFonts(False)
        RemoveAllGames(False)
        RemoveDefault(False)
        ' With False, none of the setters prompts or writes the label, because the font and media
        ' setters return early, so this is the only status text shown.
        ToolStripStatusLabel1.Text = "All options have been deselected."
    End Sub
#End Region

#Region " Shrink OS Stuff "
    Sub Shrink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shrink.Click
        ShrinkInitiate()
    End Sub
    ''' <summary>
    ''' Refuses an empty OSFolder.Text or any of six fixed shared loader paths with a message; any
    ''' other folder text starts ShrinkOSWorker.
    ''' </summary>
    Sub ShrinkInitiate()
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
            ' so a click during a run returns here instead.
            If ShrinkOSWorker.IsBusy Then Return
            ShrinkOSWorker.RunWorkerAsync()
            ' Shrink is disabled only after the worker has started, so a refused folder leaves the
            ' button usable.
            Shrink.Enabled = False
            UseWaitCursor = True
        End If
    End Sub
    ''' <summary>
    ''' SearchString is a GetFiles wildcard pattern, such as "*.cod". Command chooses the direction
    ''' between the install root, its Java subfolder and Java\RemovedFiles, or "LiveShrink" records
    ''' names instead; any other Command does nothing. The root comes from My.Settings.InstallDir,
    ''' not from OSFolder.Text.
    ''' </summary>
    Sub MovingFiles(ByVal SearchString As String, ByVal Command As String)
        Dim InDir As String = My.Settings.InstallDir
        If Command = "Shrink" Then
            ' GetFiles builds its whole list before the loop starts, so moving files out while
            ' iterating does not disturb the loop. Only the top level is searched, so the
            ' RemovedFiles subfolder is never scanned here.
            For Each FilePath As String In My.Computer.FileSystem.GetFiles(InDir + "\Java\", FileIO.SearchOption.SearchTopLevelOnly, SearchString)
                Dim _FileInfo As New IO.FileInfo(FilePath)
                ' Overwrite is True, so a file of the same name already parked in RemovedFiles is
                ' replaced rather than causing an error.
                My.Computer.FileSystem.MoveFile(FilePath, InDir + "\Java\RemovedFiles\" + _FileInfo.Name, True)
            Next
            Return
        End If
        If Command = "ShrinkALX" Then
            ' Files are searched in the install root itself but parked in the same
            ' Java\RemovedFiles folder as the Java files.
            For Each FilePath As String In My.Computer.FileSystem.GetFiles(InDir + "\", FileIO.SearchOption.SearchTopLevelOnly, SearchString)
                Dim _FileInfo As New IO.FileInfo(FilePath)
                My.Computer.FileSystem.MoveFile(FilePath, InDir + "\Java\RemovedFiles\" + _FileInfo.Name, True)
            Next
            Return
        End If
        If Command = "PutBack" Then
            ' PutBack and PutBackALX read the same RemovedFiles folder, so only SearchString
            ' decides which files return to Java and which return to the root. A pattern that
            ' matches both kinds sends all of them to one place.
            For Each FilePath As String In My.Computer.FileSystem.GetFiles(InDir + "\Java\RemovedFiles\", FileIO.SearchOption.SearchTopLevelOnly, SearchString)
                Dim _FileInfo As New IO.FileInfo(FilePath)
                My.Computer.FileSystem.MoveFile(FilePath, InDir + "\Java\" + _FileInfo.Name, True)
            Next
            Return
        End If
        If Command = "PutBackALX" Then
            For Each FilePath As String In My.Computer.FileSystem.GetFiles(InDir + "\Java\RemovedFiles\", FileIO.SearchOption.SearchTopLevelOnly, SearchString)
                Dim _FileInfo As New IO.FileInfo(FilePath)
                ' Overwrite is True here as well, so a file already back in the root under the
                ' same name is replaced by the parked copy.
                My.Computer.FileSystem.MoveFile(FilePath, InDir + "\" + _FileInfo.Name, True)
            Next
            Return
        End If
        If Command = "LiveShrink" Then
            ' Only a name that exactly matches an item of JavaLoaderBox is recorded; any other
            ' name is ignored without a message.
            If JavaLoaderBox.Items.Contains(SearchString) = True Then
                ' A name already recorded whole is not recorded twice.
                If My.Settings.CodList.Split(" "c).Contains(SearchString) Then Return
                ' Prepending puts the newest name first: with CodList "b c" and SearchString "a",
                ' the result is "a b c".
                My.Settings.CodList = SearchString + " " + My.Settings.CodList
            End If
        End If
    End Sub
#End Region

End Class
