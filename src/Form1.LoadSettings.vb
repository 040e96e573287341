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
        Dim x As String
        ' The loop ends as soon as ReadLine reaches the end of the file.
        Do
          x = sr.ReadLine
          If x Is Nothing Then Exit Do
          ' A line must equal the option name exactly. Extra spaces or trailing text keep it from
          ' matching.
          If x = "Amazon" Then
            Amazon.Checked = True
          ElseIf x = "AppCenter" Then
            AppCenter.Checked = True
          ElseIf x = "ATTHotSpot" Then
            ATTHotSpot.Checked = True
          ElseIf x = "Backup" Then
            Backup.Checked = True
          ElseIf x = "BBMMusic" Then
            BBMMusic.Checked = True
          ElseIf x = "CityID" Then
            CityID.Checked = True
          ElseIf x = "ChineseDictionary" Then
            ChineseDictionary.Checked = True
          ElseIf x = "DoDCerts" Then
            DoDCerts.Checked = True
          ElseIf x = "Backgrounds" Then
            Backgrounds.Checked = True
          ElseIf x = "Themes" Then
            Themes.Checked = True
          ElseIf x = "Music" Then
            Music.Checked = True
          ElseIf x = "Videos" Then
            Videos.Checked = True
          ElseIf x = "RemoveDocsToGo" Then
            RemoveDocsToGo.Checked = True
          ElseIf x = "PDFToGo" Then
            PDFToGo.Checked = True
          ElseIf x = "SheetToGo" Then
            SheetToGo.Checked = True
          ElseIf x = "SlideshowsToGo" Then
            SlideshowsToGo.Checked = True
          ElseIf x = "WordToGo" Then
            WordToGo.Checked = True
          ElseIf x = "EventLog" Then
            ' The file token "EventLog" ticks ShrinkEventLog.
            ShrinkEventLog.Checked = True
          ElseIf x = "G3eWalk" Then
            G3eWalk.Checked = True
          ElseIf x = "HelpFiles" Then
            HelpFiles.Checked = True
          ElseIf x = "ITPolicyViewer" Then
            ITPolicyViewer.Checked = True
          ElseIf x = "LunarCalendar" Then
            LunarCalendar.Checked = True
          ElseIf x = "Movitalk" Then
            Movitalk.Checked = True
          ElseIf x = "MobileMarket" Then
            MobileMarket.Checked = True
          ElseIf x = "MobileReader" Then
            MobileReader.Checked = True
          ElseIf x = "MusicCN" Then
            MusicCN.Checked = True
          ElseIf x = "MyFaves" Then
            MyFaves.Checked = True
          ElseIf x = "MemoPad" Then
            MemoPad.Checked = True
          ElseIf x = "PassApps" Then
            PassApps.Checked = True
          ElseIf x = "PIMClient" Then
            PIMClient.Checked = True
          ElseIf x = "Ringtones" Then
            Ringtones.Checked = True
          ElseIf x = "SetupWiz" Then
            SetupWiz.Checked = True
          ElseIf x = "Stock" Then
            Stock.Checked = True
          ElseIf x = "Slacker" Then
            Slacker.Checked = True
          ElseIf x = "SureType12" Then
            SuretypeT12.Checked = True
          ElseIf x = "SMime" Then
            SMime.Checked = True
          ElseIf x = "MobileBackup" Then
            MobileBackup.Checked = True
          ElseIf x = "TMONameID" Then
            TMONameID.Checked = True
          ElseIf x = "Tasks" Then
            Tasks.Checked = True
          ElseIf x = "Telenav" Then
            TeleNav.Checked = True
          ElseIf x = "TTY" Then
            TTY.Checked = True
          ElseIf x = "VcastMusic" Then
            VcastMusic.Checked = True
          ElseIf x = "Vcast" Then
            Vcast.Checked = True
          ElseIf x = "VZWNameID" Then
            VZWNameID.Checked = True
          ElseIf x = "VZWPTT" Then
            VZWPTT.Checked = True
          ElseIf x = "VVM" Then
            VVM.Checked = True
          ElseIf x = "Vodafone" Then
            Vodafone.Checked = True
          ElseIf x = "VNR" Then
            VNR.Checked = True
          ElseIf x = "VAD" Then
            VAD.Checked = True
          ElseIf x = "VZNav" Then
            VZNav.Checked = True
          ElseIf x = "Wikitude" Then
            Wikitude.Checked = True
          ElseIf x = "YouTube" Then
            YouTube.Checked = True
            ' bb reg
          ElseIf x = "AppWorld" Then
            AppWorld.Checked = True
          ElseIf x = "DeviceAnalyzer" Then
            DeviceAnalyzer.Checked = True
          ElseIf x = "Maps" Then
            Maps.Checked = True
          ElseIf x = "MobileConf" Then
            MobileConf.Checked = True
          ElseIf x = "News" Then
            News.Checked = True
          ElseIf x = "PodCasts" Then
            Podcasts.Checked = True
          ElseIf x = "Plans" Then
            Plans.Checked = True
          ElseIf x = "Protect" Then
            BBProtect.Checked = True
          ElseIf x = "Radio" Then
            BBRadio.Checked = True
            ' end bb reg
          ElseIf x = "RemoveLangs" Then
            RemoveLangs.Checked = True
          ElseIf x = "Afrikaans" Then
            Afrikaans.Checked = True
          ElseIf x = "Arabic" Then
            Arabic.Checked = True
          ElseIf x = "Basque" Then
            Basque.Checked = True
          ElseIf x = "Catalan" Then
            Catalan.Checked = True
          ElseIf x = "Chinese" Then
            Chinese.Checked = True
          ElseIf x = "Croatian" Then
            Croatian.Checked = True
          ElseIf x = "Czech" Then
            Czech.Checked = True
          ElseIf x = "Danish" Then
            Danish.Checked = True
          ElseIf x = "Dutch" Then
            Dutch.Checked = True
          ElseIf x = "French" Then
            French.Checked = True
          ElseIf x = "Galician" Then
            Galician.Checked = True
          ElseIf x = "German" Then
            German.Checked = True
          ElseIf x = "Greek" Then
            Greek.Checked = True
          ElseIf x = "Hebrew" Then
            Hebrew.Checked = True
          ElseIf x = "Hindi" Then
            Hindi.Checked = True
          ElseIf x = "Hungarian" Then
            Hungarian.Checked = True
          ElseIf x = "Indonesian" Then
            Indonesian.Checked = True
          ElseIf x = "Italian" Then
            Italian.Checked = True
          ElseIf x = "Japanese" Then
            Japanese.Checked = True
          ElseIf x = "Korean" Then
            Korean.Checked = True
          ElseIf x = "Norwegian" Then
            Norwegian.Checked = True
          ElseIf x = "Polish" Then
            Polish.Checked = True
          ElseIf x = "Portuguese" Then
            Portuguese.Checked = True
          ElseIf x = "Romanian" Then
            Romanian.Checked = True
          ElseIf x = "Russian" Then
            Russian.Checked = True
          ElseIf x = "Spanish" Then
            Spanish.Checked = True
          ElseIf x = "Swedish" Then
            Swedish.Checked = True
          ElseIf x = "Thai" Then
            Thai.Checked = True
          ElseIf x = "Turkish" Then
            Turkish.Checked = True
          ElseIf x = "UKEnglish" Then
            UKEnglish.Checked = True
          ElseIf x = "Vietnamese" Then
            Vietnamese.Checked = True
          ElseIf x = "Financial" Then
            Financial.Checked = True
          ElseIf x = "Legal" Then
            Legal.Checked = True
          ElseIf x = "Medical" Then
            Medical.Checked = True
          ElseIf x = "AIM" Then
            AIM.Checked = True
          ElseIf x = "BBM" Then
            BBM.Checked = True
          ElseIf x = "Facebook" Then
            Facebook.Checked = True
          ElseIf x = "Feeds" Then
            Feeds.Checked = True
          ElseIf x = "Fetion" Then
            Fetion.Checked = True
          ElseIf x = "Flickr" Then
            Flickr.Checked = True
          ElseIf x = "Gmail" Then
            Gmail.Checked = True
          ElseIf x = "Google" Then
            Google.Checked = True
          ElseIf x = "ICQ" Then
            ICQ.Checked = True
          ElseIf x = "MSN" Then
            MSN.Checked = True
          ElseIf x = "MySpace" Then
            MySpace.Checked = True
          ElseIf x = "Twitter" Then
            Twitter.Checked = True
          ElseIf x = "Yahoo" Then
            Yahoo.Checked = True
          ElseIf x = "Arial" Then
            Arial.Checked = True
          ElseIf x = "ArabicFont" Then
            ArabicFont.Checked = True
          ElseIf x = "Courier" Then
            Courier.Checked = True
          ElseIf x = "Emoji" Then
            Emoji.Checked = True
          ElseIf x = "European" Then
            European.Checked = True
          ElseIf x = "Georgia" Then
            Georgia.Checked = True
          ElseIf x = "GlobalFont" Then
            GlobalFont.Checked = True
          ElseIf x = "Indic" Then
            Indic.Checked = True
          ElseIf x = "Japanese Fonts" Then
            JapaneseFont.Checked = True
          ElseIf x = "Latin" Then
            Latin.Checked = True
          ElseIf x = "Misc" Then
            Misc.Checked = True
          ElseIf x = "Monotype" Then
            Monotype.Checked = True
          ElseIf x = "Tahoma" Then
            Tahoma.Checked = True
          ElseIf x = "ThaiFont" Then
            ThaiFont.Checked = True
          ElseIf x = "Times" Then
            Times.Checked = True
          ElseIf x = "Trebuchet" Then
            Trebuchet.Checked = True
          ElseIf x = "Verdana" Then
            Verdana.Checked = True
          ElseIf x = "BlockBreaker" Then
            BlockBreaker.Checked = True
          ElseIf x = "Bejeweled" Then
            Bejeweled.Checked = True
          ElseIf x = "Brickbreaker" Then
            Brickbreaker.Checked = True
          ElseIf x = "Klondike" Then
            Klondike.Checked = True
          ElseIf x = "Monopoly" Then
            ' The file token "Monopoly" ticks the Monoply control.
            Monoply.Checked = True
          ElseIf x = "Peggle" Then
            Peggle.Checked = True
          ElseIf x = "Sudoku" Then
            Sudoku.Checked = True
          ElseIf x = "Tetris" Then
            Tetris.Checked = True
          ElseIf x = "Texas" Then
            Texas.Checked = True
          ElseIf x = "TheSims" Then
            TheSims.Checked = True
          ElseIf x = "WordMole" Then
            WordMole.Checked = True
            ' get settings
          ElseIf x.Contains("CAJ_SaveFolder") = True Then
            SaveTo.Text = x.Replace("CAJ_SaveFolder=", "")
          ElseIf x = "CAJ_MoveFiles=1" Then
            MoveToDir.Checked = True
          ElseIf x = "CAJ_Upload=1" Then
            UploadIt.Checked = True
          ElseIf x = "CAJ_TweetIt=1" Then
            TweetOTA.Checked = True
          ElseIf x = "CAJ_ZipIt=1" Then
            ZipIt.Checked = True
          ElseIf x.Contains("OTA_SaveFolder") = True Then
            OTASave.Text = x.Replace("OTA_SaveFolder=", "")
          ElseIf x = "OTA_ConvertToALX=1" Then
            Convert2Alx.Checked = True
          ElseIf x = "OfflineMode=1" Then
            OfflineMode.Checked = True
          ElseIf x = "AlwaysOnTop=1" Then
            AlwaysOnTopToolStripMenuItem.Checked = True
          ElseIf x = "AutoTweetShrink=1" Then
            AutoTweetToolStripMenuItem1.Checked = True
          ElseIf x = "LaunchLoader=1" Then
            LaunchLoaderAfterShrinkToolStripMenuItem.Checked = True
          ElseIf x = "SaveOnShrink=1" Then
            SaveSettingsOnShrinkToolStripMenuItem.Checked = True
          ElseIf x = "ShowAdvanced=1" Then
            ShowAdvancedShrinkOptionsToolStripMenuItem.Checked = True
          ElseIf x.Contains("ShortenService=") = True Then
            Shortener.SelectedItem = x.Replace("ShortenService=", "")
          ElseIf x = "CopyURLToClipboard=1" Then
            Autocopy.Checked = True
          ElseIf x = "TweetURL=1" Then
            AutoTweetLink.Checked = True
          ElseIf x = "Skin=Default" Then
            DefaultToolStripMenuItem.Checked = True
          ElseIf x = "Skin=Black/Pink" Then
            BlackPinkToolStripMenuItem.Checked = True
          ElseIf x = "Skin=Black/Gray" Then
            ' The file value "Black/Gray" ticks BlackWhiteToolStripMenuItem.
            BlackWhiteToolStripMenuItem.Checked = True
          ElseIf x = "StartTab=Shrink" Then
            ShrinkAOSToolStripMenuItem.Checked = True
          ElseIf x = "StartTab=CAJ" Then
            CreateAJADToolStripMenuItem.Checked = True
          ElseIf x = "StartTab=OTA" Then
            OTADownloaderToolStripMenuItem.Checked = True
          ElseIf x = "StartTab=BAH" Then
            BuildAHybridToolStripMenuItem.Checked = True
          ElseIf x = "StartTab=IAH" Then
            InstallAHybridToolStripMenuItem.Checked = True
          ElseIf x = "StartTab=Tools" Then
            PhoneToolsToolStripMenuItem.Checked = True
          ElseIf x = "StartTab=Other" Then
            OtherToolStripMenuItem.Checked = True
          End If

        Loop Until x Is Nothing
        sr.Close()
      End Using
      ' The status label and message change only when the whole file was read without an
      ' exception.
      ToolStripStatusLabel1.Text = "Shrink settings have been loaded."
      MsgBox("Shrink settings have been loaded.")
    Catch e As Exception
      MsgBox("IxveRenSettings.ini could not be read")
    End Try

  End Sub

 
End Class
