' Saves the form's checkbox and menu-item states to a plain-text, INI-style file in the current
' working directory, and wires up the save and load buttons. WriteSettingsFile walks fixed groups
' of controls in a set order. For every group it writes a bracketed section header, then one bare
' token or key=1 line per checked control, so unchecked options leave no trace and a section can
' be empty. The file is opened for appending, so each call adds a complete block after whatever
' the file already holds. LoadShrink_Click checks for that same path and passes it to
' LoadSettings, or hands control to BrowseSettings when it is absent.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every If in this method is tested on its own, with no Else. Several options in one group can
    ''' therefore be recorded together, and the order of lines in the file follows the order of the
    ''' statements below.
    ''' </summary>
    Sub WriteSettingsFile()
    Dim WriteFile As System.IO.StreamWriter

    ' The True argument opens the file in append mode, so an existing file is not truncated.
    ' Saving twice leaves two full blocks, each beginning with its own title line.
    WriteFile = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.CurrentDirectory & "\IxveRenSettings.ini", True)
    ' The title line embeds the current version number from My.Settings. For example, version 3.2
    ' writes "[DORNEZA Tool v3.2 Settings - IxveRenSettings.ini]".
    WriteFile.WriteLine("[DORNEZA Tool v" & My.Settings.VersionNumber & " Settings - IxveRenSettings.ini]")
    ' The blank line separates the title from the settings. "-[Shrink Settings]-" carries no keys
    ' itself and is followed directly by the first section header.
    WriteFile.WriteLine("")
    WriteFile.WriteLine("-[Shrink Settings]-")
    ' Section headers are written whether or not anything under them is checked. With no
    ' applications checked, "[Applications]" is followed immediately by "[BlackBerry
    ' Applications]".
    WriteFile.WriteLine("[Applications]")
    If Me.Amazon.Checked = True Then
    WriteFile.WriteLine("Amazon")
    End If
    If Me.AppCenter.Checked = True Then
    WriteFile.WriteLine("AppCenter")
    End If
    If Me.ATTHotSpot.Checked = True Then
    WriteFile.WriteLine("ATTHotSpot")
    End If
    If Me.Backup.Checked = True Then
    WriteFile.WriteLine("Backup")
    End If
    If Me.BBMMusic.Checked = True Then
    WriteFile.WriteLine("BBMMusic")
    End If
    If Me.ChineseDictionary.Checked = True Then
    WriteFile.WriteLine("ChineseDictionary")
    End If
    If Me.CityID.Checked = True Then
    WriteFile.WriteLine("CityID")
    End If
    ' The indentation changes here but the logic does not. RemoveDocsToGo is written alongside the
    ' separate PDFToGo, SheetToGo, SlideshowsToGo and WordToGo tokens, not instead of them, when
    ' several of these are checked.
    If Me.RemoveDocsToGo.Checked = True Then
        WriteFile.WriteLine("RemoveDocsToGo")
    End If
    If Me.PDFToGo.Checked = True Then
        WriteFile.WriteLine("PDFToGo")
    End If
    If Me.SheetToGo.Checked = True Then
        WriteFile.WriteLine("SheetToGo")
    End If
    If Me.SlideshowsToGo.Checked = True Then
        WriteFile.WriteLine("SlideshowsToGo")
    End If
    If Me.WordToGo.Checked = True Then
        WriteFile.WriteLine("WordToGo")
    End If
    If Me.DoDCerts.Checked = True Then
        WriteFile.WriteLine("DoDCerts")
    End If
    ' The token differs from the control name: ShrinkEventLog is saved as "EventLog", so code
    ' reading the file has to match "EventLog".
    If Me.ShrinkEventLog.Checked = True Then
        WriteFile.WriteLine("EventLog")
    End If
    If Me.G3eWalk.Checked = True Then
    WriteFile.WriteLine("G3eWalk")
    End If
    If Me.HelpFiles.Checked = True Then
    WriteFile.WriteLine("HelpFiles")
    End If
    If Me.ITPolicyViewer.Checked = True Then
    WriteFile.WriteLine("ITPolicyViewer")
    End If
    If Me.LunarCalendar.Checked = True Then
    WriteFile.WriteLine("LunarCalendar")
    End If
    If Me.MemoPad.Checked = True Then
    WriteFile.WriteLine("MemoPad")
    End If
    If Me.Movitalk.Checked = True Then
    WriteFile.WriteLine("Movitalk")
    End If
    If Me.MobileReader.Checked = True Then
    WriteFile.WriteLine("MobileReader")
    End If
    If Me.MobileMarket.Checked = True Then
    WriteFile.WriteLine("MobileMarket")
    End If
    If Me.MusicCN.Checked = True Then
    WriteFile.WriteLine("MusicCN")
    End If
    If Me.MyFaves.Checked = True Then
    WriteFile.WriteLine("MyFaves")
    End If
    If Me.PassApps.Checked = True Then
    WriteFile.WriteLine("PassApps")
    End If
    If Me.PIMClient.Checked = True Then
    WriteFile.WriteLine("PIMClient")
    End If
    If Me.SetupWiz.Checked = True Then
    WriteFile.WriteLine("SetupWiz")
    End If
    If Me.Slacker.Checked = True Then
    WriteFile.WriteLine("Slacker")
    End If
    If Me.Stock.Checked = True Then
    WriteFile.WriteLine("Stock")
    End If
    If Me.SMime.Checked = True Then
    WriteFile.WriteLine("SMime")
    End If
    If Me.MobileBackup.Checked = True Then
    WriteFile.WriteLine("MobileBackup")
    End If
    If Me.TMONameID.Checked = True Then
    WriteFile.WriteLine("TMONameID")
    End If
    If Me.Tasks.Checked = True Then
    WriteFile.WriteLine("Tasks")
    End If
    ' The token is written as "Telenav" with a lower-case n, while the control is TeleNav. A
    ' case-sensitive comparison must use the written form.
    If Me.TeleNav.Checked = True Then
    WriteFile.WriteLine("Telenav")
    End If
    If Me.TTY.Checked = True Then
    WriteFile.WriteLine("TTY")
    End If
    ' SuretypeT12 is stored as "SureType12", without the T before 12.
    If Me.SuretypeT12.Checked = True Then
    WriteFile.WriteLine("SureType12")
    End If
    If Me.VcastMusic.Checked = True Then
    WriteFile.WriteLine("VcastMusic")
    End If
      If Me.Vcast.Checked = True Then
        WriteFile.WriteLine("Vcast")
    End If
    If Me.VZWNameID.Checked = True Then
    WriteFile.WriteLine("VZWNameID")
    End If
    If Me.VZWPTT.Checked = True Then
    WriteFile.WriteLine("VZWPTT")
    End If
    If Me.VVM.Checked = True Then
        WriteFile.WriteLine("VVM")
    End If
    If Me.Vodafone.Checked = True Then
    WriteFile.WriteLine("Vodafone")
    End If
    If Me.VNR.Checked = True Then
    WriteFile.WriteLine("VNR")
    End If
    If Me.VAD.Checked = True Then
    WriteFile.WriteLine("VAD")
    End If
    If Me.VZNav.Checked = True Then
    WriteFile.WriteLine("VZNav")
    End If
    If Me.Wikitude.Checked = True Then
    WriteFile.WriteLine("Wikitude")
    End If
    If Me.YouTube.Checked = True Then
    WriteFile.WriteLine("YouTube")
    End If

    ' No blank line is written before this header, unlike the later sections, so it follows the
    ' last Applications token directly.
    WriteFile.WriteLine("[BlackBerry Applications]")
      If Me.AppWorld.Checked = True Then
        WriteFile.WriteLine("AppWorld")
    End If
    If Me.DeviceAnalyzer.Checked = True Then
    WriteFile.WriteLine("DeviceAnalyzer")
    End If
    If Me.Maps.Checked = True Then
    WriteFile.WriteLine("Maps")
    End If
    If Me.MobileConf.Checked = True Then
    WriteFile.WriteLine("MobileConf")
    End If
    If Me.News.Checked = True Then
    WriteFile.WriteLine("News")
    End If
    If Me.Podcasts.Checked = True Then
    ' Podcasts is saved as "PodCasts", with a capital C.
    WriteFile.WriteLine("PodCasts")
    End If
    If Me.Plans.Checked = True Then
    WriteFile.WriteLine("Plans")
    End If
    ' BBProtect and BBRadio are saved as "Protect" and "Radio", without the BB prefix of their
    ' control names.
    If Me.BBProtect.Checked = True Then
    WriteFile.WriteLine("Protect")
    End If
    If Me.BBRadio.Checked = True Then
    WriteFile.WriteLine("Radio")
    End If

     
    ' From here on, each section header is preceded by a blank line.
    WriteFile.WriteLine("")
    WriteFile.WriteLine("[Defaults]")
    If Me.Backgrounds.Checked = True Then
    WriteFile.WriteLine("Backgrounds")
    End If
    If Me.Music.Checked = True Then
    WriteFile.WriteLine("Music")
    End If
    If Me.Ringtones.Checked = True Then
    WriteFile.WriteLine("Ringtones")
    End If
    If Me.Themes.Checked = True Then
    WriteFile.WriteLine("Themes")
    End If
    If Me.Videos.Checked = True Then
    WriteFile.WriteLine("Videos")
    End If

    WriteFile.WriteLine("")
    WriteFile.WriteLine("[Languages]")
    ' RemoveLangs is a token separate from the individual languages. Checking it and French writes
    ' both "RemoveLangs" and "French" in this section.
    If Me.RemoveLangs.Checked = True Then
    WriteFile.WriteLine("RemoveLangs")
    End If
    If Me.Afrikaans.Checked = True Then
    WriteFile.WriteLine("Afrikaans")
    End If
    If Me.Arabic.Checked = True Then
    WriteFile.WriteLine("Arabic")
    End If
    If Me.Basque.Checked = True Then
    WriteFile.WriteLine("Basque")
    End If
    If Me.Catalan.Checked = True Then
    WriteFile.WriteLine("Catalan")
    End If
    If Me.Chinese.Checked = True Then
    WriteFile.WriteLine("Chinese")
    End If
        If Me.Croatian.Checked = True Then
        WriteFile.WriteLine("Croatian")
        End If
    If Me.Czech.Checked = True Then
    WriteFile.WriteLine("Czech")
    End If
    If Me.Danish.Checked = True Then
    WriteFile.WriteLine("Danish")
    End If
    If Me.Dutch.Checked = True Then
    WriteFile.WriteLine("Dutch")
    End If
    If Me.French.Checked = True Then
    WriteFile.WriteLine("French")
    End If
    If Me.Galician.Checked = True Then
    WriteFile.WriteLine("Galician")
    End If
    If Me.German.Checked = True Then
    WriteFile.WriteLine("German")
    End If
    If Me.Greek.Checked = True Then
    WriteFile.WriteLine("Greek")
    End If
    If Me.Hebrew.Checked = True Then
    WriteFile.WriteLine("Hebrew")
    End If
    If Me.Hindi.Checked = True Then
    WriteFile.WriteLine("Hindi")
    End If
        If Me.Hungarian.Checked = True Then
            WriteFile.WriteLine("Hungarian")
        End If
        If Me.Indonesian.Checked = True Then
            WriteFile.WriteLine("Indonesian")
        End If
    If Me.Italian.Checked = True Then
    WriteFile.WriteLine("Italian")
    End If
    If Me.Japanese.Checked = True Then
    WriteFile.WriteLine("Japanese")
    End If
    If Me.Korean.Checked = True Then
    WriteFile.WriteLine("Korean")
    End If
    If Me.Norwegian.Checked = True Then
    WriteFile.WriteLine("Norwegian")
    End If
    If Me.Polish.Checked = True Then
    WriteFile.WriteLine("Polish")
    End If
    If Me.Portuguese.Checked = True Then
    WriteFile.WriteLine("Portuguese")
    End If
    If Me.Romanian.Checked = True Then
    WriteFile.WriteLine("Romanian")
    End If
    If Me.Russian.Checked = True Then
    WriteFile.WriteLine("Russian")
    End If
    If Me.Spanish.Checked = True Then
    WriteFile.WriteLine("Spanish")
    End If
    If Me.Swedish.Checked = True Then
    WriteFile.WriteLine("Swedish")
    End If
    If Me.Thai.Checked = True Then
    WriteFile.WriteLine("Thai")
    End If
    If Me.Turkish.Checked = True Then
    WriteFile.WriteLine("Turkish")
    End If
    If Me.UKEnglish.Checked = True Then
    WriteFile.WriteLine("UKEnglish")
    End If
        If Me.Vietnamese.Checked = True Then
            WriteFile.WriteLine("Vietnamese")
        End If
    ' Financial, Legal and Medical also land in [Languages] because no section of their own is
    ' written. A reader of the file meets them after the language names.
    If Me.Financial.Checked = True Then
    WriteFile.WriteLine("Financial")
    End If
    If Me.Legal.Checked = True Then
    WriteFile.WriteLine("Legal")
    End If
    If Me.Medical.Checked = True Then
    WriteFile.WriteLine("Medical")
    End If

     
    WriteFile.WriteLine("")
    WriteFile.WriteLine("[IM/Social]")
    If Me.AIM.Checked = True Then
    WriteFile.WriteLine("AIM")
    End If
    If Me.BBM.Checked = True Then
    WriteFile.WriteLine("BBM")
    End If
        If Me.Facebook.Checked = True Then
            WriteFile.WriteLine("Facebook")
        End If
    If Me.Feeds.Checked = True Then
    WriteFile.WriteLine("Feeds")
    End If
        If Me.Fetion.Checked = True Then
            WriteFile.WriteLine("Fetion")
        End If
    If Me.Flickr.Checked = True Then
    WriteFile.WriteLine("Flickr")
    End If
    If Me.Gmail.Checked = True Then
    WriteFile.WriteLine("Gmail")
    End If
    If Me.Google.Checked = True Then
    WriteFile.WriteLine("Google")
    End If
        If Me.ICQ.Checked = True Then
            WriteFile.WriteLine("ICQ")
        End If
    If Me.MSN.Checked = True Then
    WriteFile.WriteLine("MSN")
    End If
    If Me.MySpace.Checked = True Then
    WriteFile.WriteLine("MySpace")
    End If
    If Me.Twitter.Checked = True Then
    WriteFile.WriteLine("Twitter")
    End If
    If Me.Yahoo.Checked = True Then
    WriteFile.WriteLine("Yahoo")
    End If

    WriteFile.WriteLine("")
    WriteFile.WriteLine("[Fonts]")
    If Me.Arial.Checked = True Then
    WriteFile.WriteLine("Arial")
    End If
    ' ArabicFont, and ThaiFont further down, keep the Font suffix in the file. That keeps them
    ' distinct from the "Arabic" and "Thai" tokens under [Languages].
    If Me.ArabicFont.Checked = True Then
    WriteFile.WriteLine("ArabicFont")
    End If
    If Me.Courier.Checked = True Then
    WriteFile.WriteLine("Courier")
    End If
    If Me.Emoji.Checked = True Then
    WriteFile.WriteLine("Emoji")
        End If
    If Me.European.Checked = True Then
            WriteFile.WriteLine("European")
        End If
    If Me.Georgia.Checked = True Then
    WriteFile.WriteLine("Georgia")
    End If
    If Me.GlobalFont.Checked = True Then
    WriteFile.WriteLine("GlobalFont")
    End If
    If Me.Indic.Checked = True Then
    WriteFile.WriteLine("Indic")
    End If
    If Me.JapaneseFont.Checked = True Then
    ' This is the one token written with a space: JapaneseFont becomes "Japanese Fonts". It is
    ' distinct from the plain "Japanese" token under [Languages].
    WriteFile.WriteLine("Japanese Fonts")
    End If
    If Me.Latin.Checked = True Then
    WriteFile.WriteLine("Latin")
    End If
    If Me.Misc.Checked = True Then
    WriteFile.WriteLine("Misc")
    End If
    If Me.Monotype.Checked = True Then
    WriteFile.WriteLine("Monotype")
    End If
    If Me.Tahoma.Checked = True Then
    WriteFile.WriteLine("Tahoma")
    End If
    If Me.ThaiFont.Checked = True Then
    WriteFile.WriteLine("ThaiFont")
        End If
    If Me.Times.Checked = True Then
            WriteFile.WriteLine("Times")
        End If
    If Me.Trebuchet.Checked = True Then
    WriteFile.WriteLine("Trebuchet")
    End If
    If Me.Verdana.Checked = True Then
    WriteFile.WriteLine("Verdana")
    End If

    WriteFile.WriteLine("")
    WriteFile.WriteLine("[Games]")
    If Me.BlockBreaker.Checked = True Then
    WriteFile.WriteLine("BlockBreaker")
    End If
    If Me.Bejeweled.Checked = True Then
    WriteFile.WriteLine("Bejeweled")
    End If
    If Me.Brickbreaker.Checked = True Then
    WriteFile.WriteLine("Brickbreaker")
    End If
    If Me.Klondike.Checked = True Then
    WriteFile.WriteLine("Klondike")
    End If
    ' The control is named Monoply, but the token written is spelled "Monopoly".
    If Me.Monoply.Checked = True Then
    WriteFile.WriteLine("Monopoly")
    End If
    If Me.Peggle.Checked = True Then
        WriteFile.WriteLine("Peggle")
    End If
    If Me.Sudoku.Checked = True Then
    WriteFile.WriteLine("Sudoku")
    End If
    If Me.Tetris.Checked = True Then
    WriteFile.WriteLine("Tetris")
    End If
    If Me.Texas.Checked = True Then
    WriteFile.WriteLine("Texas")
    End If
    If Me.TheSims.Checked = True Then
    WriteFile.WriteLine("TheSims")
    End If
    If Me.WordMole.Checked = True Then
    WriteFile.WriteLine("WordMole")
    End If

    WriteFile.WriteLine("")
    WriteFile.WriteLine("[Create-A-JAD]")
    ' Only this section writes an extra blank line right after its header, before any of its keys.
    WriteFile.WriteLine("")
    ' The folder is recorded only once the box no longer shows its placeholder. If SaveTo.Text is
    ' still "Browse for Save To folder...", no CAJ_SaveFolder line appears; any other text is
    ' written verbatim after the equals sign.
    If SaveTo.Text = "Browse for Save To folder..." Then

    Else
    WriteFile.WriteLine("CAJ_SaveFolder=" + SaveTo.Text)
    End If
    ' Flags follow one rule throughout the file: key=1 when checked and nothing at all when
    ' unchecked. An absent key is the only way an off state is recorded.
    If Me.MoveToDir.Checked = True Then
    WriteFile.WriteLine("CAJ_MoveFiles=1")
    End If
    If Me.UploadIt.Checked = True Then
    WriteFile.WriteLine("CAJ_Upload=1")
    End If
    If Me.TweetOTA.Checked = True Then
    WriteFile.WriteLine("CAJ_TweetIt=1")
    End If
    If Me.ZipIt.Checked = True Then
    WriteFile.WriteLine("CAJ_ZipIt=1")
    End If

    WriteFile.WriteLine("")
    WriteFile.WriteLine("[OTA Downloader]")
    ' This uses the same placeholder test as the Create-A-JAD folder. An OTASave box still showing
    ' "Browse for Save To folder..." writes no OTA_SaveFolder line.
    If OTASave.Text = "Browse for Save To folder..." Then

    Else
    WriteFile.WriteLine("OTA_SaveFolder=" + OTASave.Text)
    End If
    If Me.Convert2Alx.Checked = True Then
    WriteFile.WriteLine("OTA_ConvertToALX=1")
    End If

    WriteFile.WriteLine("")
    WriteFile.WriteLine("[Build-A-Hybrid]")
    If Me.OfflineMode.Checked = True Then
    WriteFile.WriteLine("OfflineMode=1")
    End If

    WriteFile.WriteLine("")
    WriteFile.WriteLine("[Other]")
    ' The start-tab items are tested independently. If more than one is checked, several StartTab=
    ' lines are written in the order Shrink, CAJ, OTA, BAH, IAH, Tools, Other; if none is checked,
    ' no StartTab line is written.
    If Me.ShrinkAOSToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("StartTab=Shrink")
    End If
    If Me.CreateAJADToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("StartTab=CAJ")
    End If
    If Me.OTADownloaderToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("StartTab=OTA")
    End If
    If Me.BuildAHybridToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("StartTab=BAH")
    End If
    If Me.InstallAHybridToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("StartTab=IAH")
    End If
    If Me.PhoneToolsToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("StartTab=Tools")
    End If
    If Me.OtherToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("StartTab=Other")
    End If
    ' AlwaysOnTop, AutoTweetShrink, LaunchLoader, SaveOnShrink and ShowAdvanced use the same
    ' present-as-1-or-absent convention as the other flags.
    If Me.AlwaysOnTopToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("AlwaysOnTop=1")
    End If
    If Me.AutoTweetToolStripMenuItem1.Checked = True Then
    WriteFile.WriteLine("AutoTweetShrink=1")
    End If
    If Me.LaunchLoaderAfterShrinkToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("LaunchLoader=1")
    End If
    If Me.SaveSettingsOnShrinkToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("SaveOnShrink=1")
    End If
    If Me.ShowAdvancedShrinkOptionsToolStripMenuItem.Checked = True Then
    WriteFile.WriteLine("ShowAdvanced=1")
    End If

    ' Unlike the start tabs, the skin uses an ElseIf chain, so at most one Skin line is written.
    ' Black/Gray wins over Black/Pink, which wins over Default. The BlackWhite item is saved as
    ' "Black/Gray", and with no skin item checked the key is left out.
    If BlackWhiteToolStripMenuItem.Checked Then
    WriteFile.WriteLine("Skin=Black/Gray")
    ElseIf BlackPinkToolStripMenuItem.Checked Then
    WriteFile.WriteLine("Skin=Black/Pink")
    ElseIf DefaultToolStripMenuItem.Checked Then
    WriteFile.WriteLine("Skin=Default")
    End If

    ' A shortening service is written only when the selection is not empty. The selected item is
    ' joined with &, so its string form follows the equals sign: a selection shown as X writes
    ' "ShortenService=X".
    If Shortener.SelectedItem = "" Then
    Else
    WriteFile.WriteLine("ShortenService=" & Shortener.SelectedItem)
    End If

    ' These two flags come after ShortenService and end the [Other] section. No blank line is
    ' written after them.
    If Me.Autocopy.Checked = True Then
    WriteFile.WriteLine("CopyURLToClipboard=1")
    End If
    If Me.AutoTweetLink.Checked = True Then
    WriteFile.WriteLine("TweetURL=1")
    End If
    ' Closing flushes the writer's buffered lines and releases the file. Until this runs, the text
    ' written above may not yet be on disk.
    WriteFile.Close()
End Sub
    ''' <summary>
    ''' The Save button calls SaveSettingsToFile, not WriteSettingsFile directly.
    ''' </summary>
    Public Sub SaveShrink_Click(sender As Object, e As System.EventArgs) Handles SaveShrink.Click
        SaveSettingsToFile()
    End Sub
    Public Sub LoadShrink_Click(sender As Object, e As System.EventArgs) Handles LoadShrink.Click
        ' The path is built exactly as in WriteSettingsFile, working directory plus
        ' "\IxveRenSettings.ini". If the program is started with a different working directory,
        ' this looks in a different place than before and falls through to BrowseSettings.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\IxveRenSettings.ini") Then
            ' LoadSettings receives the full path of the file that was just found to exist.
            LoadSettings(My.Computer.FileSystem.CurrentDirectory & "\IxveRenSettings.ini")
        Else
            ' When no settings file exists at that path, control passes to BrowseSettings instead
            ' and LoadSettings is not called here.
            BrowseSettings()
        End If
    End Sub
    End Class
