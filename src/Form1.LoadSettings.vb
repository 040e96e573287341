Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.IO
Imports IWshRuntimeLibrary

Partial Public Class Form1
  Inherits System.Windows.Forms.Form


  ''' <summary>
  ''' Loads a settings file in which each line is either an option name or a key=value setting. Each
  ''' line is compared against the chain below, the first match wins, and lines that match nothing
  ''' are ignored. Every branch only sets a box or menu item to True, so nothing read from the file
  ''' can switch an option off.
  ''' </summary>
  Public Sub LoadSettings(ByVal SettingsPath As String)
    ' get reader ready
    ToolStripStatusLabel1.Text = "Loading settings from file..."
    ' These calls run before the Try, so an exception thrown here does not reach the read-failure
    ' message below.
    RemoveAllLangs(False)
    ' The seven calls run in this fixed order, each with False, before the file is opened, so the
    ' file's ticks are applied on top of whatever state they leave. A control that the file never
    ' names keeps the state it had after these calls.
    RemoveApps(False)
    RemoveDocs2Go(False)
    RemoveIMs(False)
    RemoveAllFonts(False)
    RemoveAllGames(False)
    RemoveDefault(False)
    Try
      ' If the path cannot be opened, the constructor throws and control goes straight to the
      ' Catch. Using disposes the reader whether or not reading finishes.
      Using sr As StreamReader = New StreamReader(SettingsPath)
        ' Holds one line at a time as ReadLine returns it, without its line terminator, so files
        ' ending lines with either CR LF or LF compare the same. It becomes Nothing only when the
        ' stream has no more lines.
        Dim line As String
        ' The loop ends as soon as ReadLine reaches the end of the file.
        Do
          line = sr.ReadLine
          ' Leaving before any comparison matters because later branches call line.Contains, which
          ' would throw a NullReferenceException on Nothing. That would send control to the Catch
          ' and show the failure message even though the whole file had been read.
          If line Is Nothing Then Exit Do
          ' A line must equal the option name exactly. Extra spaces or trailing text keep it from
          ' matching.
          If line = "Amazon" Then
            ' Example: a file holding the three lines "Amazon", "Tetris" and "OfflineMode=1" ticks
            ' Amazon, then Tetris, then OfflineMode, in file order. Every other control keeps its
            ' prior state, and a blank line matches no branch.
            Amazon.Checked = True
          ElseIf line = "AppCenter" Then
            AppCenter.Checked = True
          ElseIf line = "ATTHotSpot" Then
            ATTHotSpot.Checked = True
          ElseIf line = "Backup" Then
            Backup.Checked = True
          ElseIf line = "BBMMusic" Then
            BBMMusic.Checked = True
          ElseIf line = "CityID" Then
            CityID.Checked = True
          ElseIf line = "ChineseDictionary" Then
            ChineseDictionary.Checked = True
          ElseIf line = "DoDCerts" Then
            DoDCerts.Checked = True
          ElseIf line = "Backgrounds" Then
            Backgrounds.Checked = True
          ElseIf line = "Themes" Then
            Themes.Checked = True
          ElseIf line = "Music" Then
            Music.Checked = True
          ElseIf line = "Videos" Then
            Videos.Checked = True
          ElseIf line = "RemoveDocsToGo" Then
            RemoveDocsToGo.Checked = True
          ElseIf line = "PDFToGo" Then
            PDFToGo.Checked = True
          ElseIf line = "SheetToGo" Then
            SheetToGo.Checked = True
          ElseIf line = "SlideshowsToGo" Then
            SlideshowsToGo.Checked = True
          ElseIf line = "WordToGo" Then
            WordToGo.Checked = True
          ElseIf line = "EventLog" Then
            ' The file token "EventLog" ticks ShrinkEventLog.
            ShrinkEventLog.Checked = True
          ElseIf line = "G3eWalk" Then
            G3eWalk.Checked = True
          ElseIf line = "HelpFiles" Then
            HelpFiles.Checked = True
          ElseIf line = "ITPolicyViewer" Then
            ITPolicyViewer.Checked = True
          ElseIf line = "LunarCalendar" Then
            LunarCalendar.Checked = True
          ElseIf line = "Movitalk" Then
            Movitalk.Checked = True
          ElseIf line = "MobileMarket" Then
            MobileMarket.Checked = True
          ElseIf line = "MobileReader" Then
            MobileReader.Checked = True
          ElseIf line = "MusicCN" Then
            MusicCN.Checked = True
          ElseIf line = "MyFaves" Then
            MyFaves.Checked = True
          ElseIf line = "MemoPad" Then
            MemoPad.Checked = True
          ElseIf line = "PassApps" Then
            PassApps.Checked = True
          ElseIf line = "PIMClient" Then
            PIMClient.Checked = True
          ElseIf line = "Ringtones" Then
            Ringtones.Checked = True
          ElseIf line = "SetupWiz" Then
            SetupWiz.Checked = True
          ElseIf line = "Stock" Then
            Stock.Checked = True
          ElseIf line = "Slacker" Then
            Slacker.Checked = True
          ElseIf line = "SureType12" Then
            ' The token is "SureType12" while the control is SuretypeT12, so a file must use the
            ' token exactly as written here. The control's name plays no part in matching.
            SuretypeT12.Checked = True
          ElseIf line = "SMime" Then
            SMime.Checked = True
          ElseIf line = "MobileBackup" Then
            MobileBackup.Checked = True
          ElseIf line = "TMONameID" Then
            TMONameID.Checked = True
          ElseIf line = "Tasks" Then
            Tasks.Checked = True
          ElseIf line = "Telenav" Then
            ' The token is "Telenav". The different capitals of the TeleNav control do not matter,
            ' because only the token string is compared.
            TeleNav.Checked = True
          ElseIf line = "TTY" Then
            TTY.Checked = True
          ElseIf line = "VcastMusic" Then
            ' "VcastMusic" and "Vcast" are separate tokens. Each test is whole-line equality, so
            ' "VcastMusic" can never match the "Vcast" branch, and the order of these two branches
            ' does not change which box is ticked.
            VcastMusic.Checked = True
          ElseIf line = "Vcast" Then
            Vcast.Checked = True
          ElseIf line = "VZWNameID" Then
            VZWNameID.Checked = True
          ElseIf line = "VZWPTT" Then
            VZWPTT.Checked = True
          ElseIf line = "VVM" Then
            VVM.Checked = True
          ElseIf line = "Vodafone" Then
            Vodafone.Checked = True
          ElseIf line = "VNR" Then
            VNR.Checked = True
          ElseIf line = "VAD" Then
            VAD.Checked = True
          ElseIf line = "VZNav" Then
            VZNav.Checked = True
          ElseIf line = "Wikitude" Then
            Wikitude.Checked = True
          ElseIf line = "YouTube" Then
            YouTube.Checked = True
            ' bb reg
          ElseIf line = "AppWorld" Then
            AppWorld.Checked = True
          ElseIf line = "DeviceAnalyzer" Then
            DeviceAnalyzer.Checked = True
          ElseIf line = "Maps" Then
            Maps.Checked = True
          ElseIf line = "MobileConf" Then
            MobileConf.Checked = True
          ElseIf line = "News" Then
            News.Checked = True
          ElseIf line = "PodCasts" Then
            ' The token is "PodCasts" with a capital C, and it ticks the Podcasts control.
            Podcasts.Checked = True
          ElseIf line = "Plans" Then
            Plans.Checked = True
          ElseIf line = "Protect" Then
            ' The short tokens "Protect" and "Radio" tick the BBProtect and BBRadio controls.
            BBProtect.Checked = True
          ElseIf line = "Radio" Then
            BBRadio.Checked = True
            ' end bb reg
          ElseIf line = "RemoveLangs" Then
            RemoveLangs.Checked = True
          ElseIf line = "Afrikaans" Then
            Afrikaans.Checked = True
          ElseIf line = "Arabic" Then
            ' "Arabic" here ticks the language box, while "ArabicFont" further down ticks the font
            ' box. "Thai" and "ThaiFont" split the same way, and whole-line equality keeps each
            ' pair apart.
            Arabic.Checked = True
          ElseIf line = "Basque" Then
            Basque.Checked = True
          ElseIf line = "Catalan" Then
            Catalan.Checked = True
          ElseIf line = "Chinese" Then
            Chinese.Checked = True
          ElseIf line = "Croatian" Then
            Croatian.Checked = True
          ElseIf line = "Czech" Then
            Czech.Checked = True
          ElseIf line = "Danish" Then
            Danish.Checked = True
          ElseIf line = "Dutch" Then
            Dutch.Checked = True
          ElseIf line = "French" Then
            French.Checked = True
          ElseIf line = "Galician" Then
            Galician.Checked = True
          ElseIf line = "German" Then
            German.Checked = True
          ElseIf line = "Greek" Then
            Greek.Checked = True
          ElseIf line = "Hebrew" Then
            Hebrew.Checked = True
          ElseIf line = "Hindi" Then
            Hindi.Checked = True
          ElseIf line = "Hungarian" Then
            Hungarian.Checked = True
          ElseIf line = "Indonesian" Then
            Indonesian.Checked = True
          ElseIf line = "Italian" Then
            Italian.Checked = True
          ElseIf line = "Japanese" Then
            Japanese.Checked = True
          ElseIf line = "Korean" Then
            Korean.Checked = True
          ElseIf line = "Norwegian" Then
            Norwegian.Checked = True
          ElseIf line = "Polish" Then
            Polish.Checked = True
          ElseIf line = "Portuguese" Then
            Portuguese.Checked = True
          ElseIf line = "Romanian" Then
            Romanian.Checked = True
          ElseIf line = "Russian" Then
            Russian.Checked = True
          ElseIf line = "Spanish" Then
            Spanish.Checked = True
          ElseIf line = "Swedish" Then
            Swedish.Checked = True
          ElseIf line = "Thai" Then
            Thai.Checked = True
          ElseIf line = "Turkish" Then
            Turkish.Checked = True
          ElseIf line = "UKEnglish" Then
            UKEnglish.Checked = True
          ElseIf line = "Vietnamese" Then
            Vietnamese.Checked = True
          ElseIf line = "Financial" Then
            Financial.Checked = True
          ElseIf line = "Legal" Then
            Legal.Checked = True
          ElseIf line = "Medical" Then
            Medical.Checked = True
          ElseIf line = "AIM" Then
            AIM.Checked = True
          ElseIf line = "BBM" Then
            BBM.Checked = True
          ElseIf line = "Facebook" Then
            Facebook.Checked = True
          ElseIf line = "Feeds" Then
            Feeds.Checked = True
          ElseIf line = "Fetion" Then
            Fetion.Checked = True
          ElseIf line = "Flickr" Then
            Flickr.Checked = True
          ElseIf line = "Gmail" Then
            Gmail.Checked = True
          ElseIf line = "Google" Then
            Google.Checked = True
          ElseIf line = "ICQ" Then
            ICQ.Checked = True
          ElseIf line = "MSN" Then
            MSN.Checked = True
          ElseIf line = "MySpace" Then
            MySpace.Checked = True
          ElseIf line = "Twitter" Then
            Twitter.Checked = True
          ElseIf line = "Yahoo" Then
            Yahoo.Checked = True
          ElseIf line = "Arial" Then
            Arial.Checked = True
          ElseIf line = "ArabicFont" Then
            ArabicFont.Checked = True
          ElseIf line = "Courier" Then
            Courier.Checked = True
          ElseIf line = "Emoji" Then
            Emoji.Checked = True
          ElseIf line = "European" Then
            European.Checked = True
          ElseIf line = "Georgia" Then
            Georgia.Checked = True
          ElseIf line = "GlobalFont" Then
            GlobalFont.Checked = True
          ElseIf line = "Indic" Then
            Indic.Checked = True
          ElseIf line = "Japanese Fonts" Then
            ' This token contains a space, "Japanese Fonts", unlike the other font tokens. A file
            ' that writes "JapaneseFonts" or "JapaneseFont" matches nothing and is ignored.
            JapaneseFont.Checked = True
          ElseIf line = "Latin" Then
            Latin.Checked = True
          ElseIf line = "Misc" Then
            Misc.Checked = True
          ElseIf line = "Monotype" Then
            Monotype.Checked = True
          ElseIf line = "Tahoma" Then
            Tahoma.Checked = True
          ElseIf line = "ThaiFont" Then
            ThaiFont.Checked = True
          ElseIf line = "Times" Then
            Times.Checked = True
          ElseIf line = "Trebuchet" Then
            Trebuchet.Checked = True
          ElseIf line = "Verdana" Then
            Verdana.Checked = True
          ElseIf line = "BlockBreaker" Then
            BlockBreaker.Checked = True
          ElseIf line = "Bejeweled" Then
            Bejeweled.Checked = True
          ElseIf line = "Brickbreaker" Then
            Brickbreaker.Checked = True
          ElseIf line = "Klondike" Then
            Klondike.Checked = True
          ElseIf line = "Monopoly" Then
            ' The file token "Monopoly" ticks the Monoply control.
            Monoply.Checked = True
          ElseIf line = "Peggle" Then
            Peggle.Checked = True
          ElseIf line = "Sudoku" Then
            Sudoku.Checked = True
          ElseIf line = "Tetris" Then
            Tetris.Checked = True
          ElseIf line = "Texas" Then
            Texas.Checked = True
          ElseIf line = "TheSims" Then
            TheSims.Checked = True
          ElseIf line = "WordMole" Then
            WordMole.Checked = True
            ' get settings
          ElseIf line.Contains("CAJ_SaveFolder") = True Then
            ' Contains matches the key anywhere in the line. Any line equal to an option name was
            ' already taken by an earlier branch, but a line holding this key is caught here
            ' before the CAJ_ flag tests below. Example: "CAJ_SaveFolder=C:\Out" sets SaveTo.Text
            ' to "C:\Out". A line "CAJ_SaveFolder" without the "=" goes in whole, because Replace
            ' finds nothing to remove.
            SaveTo.Text = line.Replace("CAJ_SaveFolder=", "")
          ElseIf line = "CAJ_MoveFiles=1" Then
            ' The flag settings match only the exact text ending "=1". "CAJ_MoveFiles=0" and
            ' "CAJ_MoveFiles = 1" fall through every branch and are ignored, so the box keeps
            ' whatever state it already had.
            MoveToDir.Checked = True
          ElseIf line = "CAJ_Upload=1" Then
            UploadIt.Checked = True
          ElseIf line = "CAJ_TweetIt=1" Then
            TweetOTA.Checked = True
          ElseIf line = "CAJ_ZipIt=1" Then
            ZipIt.Checked = True
          ElseIf line.Contains("OTA_SaveFolder") = True Then
            ' This works like the CAJ_SaveFolder branch. Example: "OTA_SaveFolder=D:\Apps" sets
            ' OTASave.Text to "D:\Apps", and the key found anywhere in the line routes it here.
            OTASave.Text = line.Replace("OTA_SaveFolder=", "")
          ElseIf line = "OTA_ConvertToALX=1" Then
            Convert2Alx.Checked = True
          ElseIf line = "OfflineMode=1" Then
            OfflineMode.Checked = True
          ElseIf line = "AlwaysOnTop=1" Then
            ' Setting Checked to True on a menu item or check box raises CheckedChanged only when
            ' it was False before. Any handler attached to these controls therefore runs in the
            ' middle of loading, once per newly ticked control.
            AlwaysOnTopToolStripMenuItem.Checked = True
          ElseIf line = "AutoTweetShrink=1" Then
            AutoTweetToolStripMenuItem1.Checked = True
          ElseIf line = "LaunchLoader=1" Then
            LaunchLoaderAfterShrinkToolStripMenuItem.Checked = True
          ElseIf line = "SaveOnShrink=1" Then
            SaveSettingsOnShrinkToolStripMenuItem.Checked = True
          ElseIf line = "ShowAdvanced=1" Then
            ShowAdvancedShrinkOptionsToolStripMenuItem.Checked = True
          ElseIf line.Contains("ShortenService=") = True Then
            ' The text after the key is assigned whole, including any trailing spaces. Example:
            ' "ShortenService=abc" assigns "abc" as the combo's selected item.
            Shortener.SelectedItem = line.Replace("ShortenService=", "")
          ElseIf line = "CopyURLToClipboard=1" Then
            Autocopy.Checked = True
          ElseIf line = "TweetURL=1" Then
            AutoTweetLink.Checked = True
          ElseIf line = "Skin=Default" Then
            ' Each Skin line ticks only its own menu item, and this method unticks none of them. A
            ' file with both "Skin=Default" and "Skin=Black/Pink" therefore leaves both ticked as
            ' far as this method is concerned.
            DefaultToolStripMenuItem.Checked = True
          ElseIf line = "Skin=Black/Pink" Then
            BlackPinkToolStripMenuItem.Checked = True
          ElseIf line = "Skin=Black/Gray" Then
            ' The file value "Black/Gray" ticks BlackWhiteToolStripMenuItem.
            BlackWhiteToolStripMenuItem.Checked = True
          ElseIf line = "StartTab=Shrink" Then
            ' As with the skins, each StartTab value ticks just its matching menu item. Two
            ' StartTab lines leave two items ticked as far as this method goes, and values other
            ' than the seven listed are ignored.
            ShrinkAOSToolStripMenuItem.Checked = True
          ElseIf line = "StartTab=CAJ" Then
            CreateAJADToolStripMenuItem.Checked = True
          ElseIf line = "StartTab=OTA" Then
            OTADownloaderToolStripMenuItem.Checked = True
          ElseIf line = "StartTab=BAH" Then
            BuildAHybridToolStripMenuItem.Checked = True
          ElseIf line = "StartTab=IAH" Then
            InstallAHybridToolStripMenuItem.Checked = True
          ElseIf line = "StartTab=Tools" Then
            PhoneToolsToolStripMenuItem.Checked = True
          ElseIf line = "StartTab=Other" Then
            OtherToolStripMenuItem.Checked = True
          End If

        Loop Until line Is Nothing
        ' End Using still disposes the reader afterwards. Disposing a StreamReader that is already
        ' closed does nothing further.
        sr.Close()
      End Using
      ' The status label and message change only when the whole file was read without an
      ' exception.
      ToolStripStatusLabel1.Text = "Shrink settings have been loaded."
      ' MsgBox is modal, so LoadSettings does not return to its caller until the user dismisses
      ' this message.
      MsgBox("Shrink settings have been loaded.")
    Catch e As Exception
      ' This catches failures from opening or reading the file and any exception thrown while a
      ' branch sets a control. Ticks applied before the failure stay in place, and the status
      ' label keeps its loading text. The message is fixed and does not include SettingsPath.
      MsgBox("IxveRenSettings.ini could not be read")
    End Try

  End Sub

 
End Class
