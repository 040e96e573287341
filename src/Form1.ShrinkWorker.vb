' Runs on the ShrinkOSWorker background thread and walks a fixed list of checkboxes from top to
' bottom. Each checked box passes one or more file-name patterns to MovingFiles, with mode
' "Shrink" for code files or "ShrinkALX" for descriptor files. Before the list, it makes sure a
' RemovedFiles folder exists under the install directory, calls GetFolderSize on the OS folder and
' starts the marquee through Invoke. Some sections branch on the text of the item chosen in
' OSFolderBox, and several boxes pass the same or overlapping patterns. Lines typed into
' CustomShrinkBox are handled after every box, and DeleteVendorXml is called last.
Imports System.ComponentModel
Imports System.Security.Permissions
Imports System.Threading
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'START SHRINKING THE OS
    Public Sub ShrinkOSWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ShrinkOSWorker.DoWork
        '-----------------------------------------------------------------------------------------
        'This is the Code that is ran when you start shrinking the OS.
        'Every checked font, app and language has its files moved out of the OS folder.
        'Custom filenames entered in the CustomShrinkBox are moved as well.
        '-----------------------------------------------------------------------------------------

        If OSFolder.Text.EndsWith("\") = True Then
            'if the last character in the OS Folder textbox is "\", the code will do nothing
        Else
            'if not the code will add a "\" to the end
            Invoke(Sub() OSFolder.Text = OSFolder.Text + "\")
        End If
        ' By this point OSFolder.Text ends with a backslash, because Control.Invoke waits until
        ' the UI thread has run the appending lambda. The RemovedFiles folder is built from the
        ' install directory in application settings, not from OSFolder, so the two can point at
        ' different places.
        Dim InstallDir As String = My.Settings.InstallDir
        'Here, it checks if the folder \Java\RemovedFiles\ exists, and if not, creates the folder
        If My.Computer.FileSystem.DirectoryExists(InstallDir & "\Java\RemovedFiles\") Then
        Else
            ' Reached only when the folder is missing, since the Then branch above is empty.
            ' My.Computer.FileSystem.CreateDirectory also creates any missing parents, so an
            ' InstallDir with no Java subfolder gets both levels in one call.
            My.Computer.FileSystem.CreateDirectory(InstallDir & "\Java\RemovedFiles\")
        End If
        'It gets the foldersize of the OS to display in the stats box
        GetFolderSize(OSFolder.Text + "/Java/", False)

        'Here it says that the tool is shrinking your OS (in the message not Messagebox)
        Invoke(Sub() ToolStripStatusLabel1.Text = "Shrinking your OS...")
        ' UI properties are set through Invoke because DoWork runs off the UI thread. The marquee
        ' speed is the delay in milliseconds between animation steps, and nothing in this method
        ' stops the marquee again.
        Invoke(Sub() ShrinkProgressBar.MarqueeAnimationSpeed = 80)
        '-------------------------------------------------------------------------------
        '-------------------------------------------------------------------------------
        'The following Sections are for Font Packs (as they can effect the "Remove" or "Shrink" option the user wants
        If Arial.CheckState = CheckState.Checked Then
            ' Each box is compared with CheckState.Checked exactly, so a box left Indeterminate
            ' counts as unchecked. The trailing * leaves only a prefix, and how the pattern is
            ' matched is up to MovingFiles.
            MovingFiles("net_rim_font_arial*", "Shrink")
        End If
        ' ArabicFont is a separate box from the Arabic language box further down. Checking only
        ' one of them passes only that box's patterns.
        If ArabicFont.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_arabic*", "Shrink")
        End If
        If Courier.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_courier*", "Shrink")
        End If
        ' The font sections all share one shape: a single prefix pattern, mode Shrink, and no
        ' version test. Latin is the only exception.
        If Emoji.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_emoji*", "Shrink")
        End If
        If European.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_european*", "Shrink")
        End If
        If Georgia.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_georgia*", "Shrink")
        End If
        If GlobalFont.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_global*", "Shrink")
        End If
        If Indic.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_indic*", "Shrink")
        End If
        ' JapaneseFont only covers the font prefix. The Japanese language box further down passes
        ' a different set of names and transcoding tables.
        If JapaneseFont.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_japanese*", "Shrink")
        End If
        If Latin.CheckState = CheckState.Checked Then
            ' Latin is the only font that depends on the selected OS. SelectedItem.ToString is
            ' called here, so an item must be selected in OSFolderBox whenever Latin is checked.
            ' Otherwise the call fails on Nothing, and BackgroundWorker ends DoWork with that
            ' exception in e.Error.
            If OSFolderBox.SelectedItem.ToString.Contains("v7.0.0") Then
                'Skips This section for 7.0.0
            Else
                ' Contains tests for a substring, so any item whose text includes v7.0.0 or v7.1.0
                ' skips Latin. Any other text, including one with no version in it at all, falls
                ' through to the move below.
                If OSFolderBox.SelectedItem.ToString.Contains("v7.1.0") Then
                    'Skips This section for 7.1.0
                Else
                    'Removes Latin as it exists in 5.x.x, 6.x.x
                    MovingFiles("net_rim_font_latin*", "Shrink")
                End If
            End If
        End If
        ' Misc, like the other font boxes, is independent of every application and language box.
        ' The order in which checked fonts are passed follows the source order, not the order on
        ' the form.
        If Misc.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_misc*", "Shrink")
        End If
        If Monotype.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_monotype*", "Shrink")
        End If
        If Tahoma.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_tahoma*", "Shrink")
        End If
        If ThaiFont.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_thai*", "Shrink")
        End If
        If Times.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_times*", "Shrink")
        End If
        If Trebuchet.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_trebuchet*", "Shrink")
        End If
        If Verdana.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_font_verdana*", "Shrink")
        End If
        '-------------------------------------------------------------------------------
        '-------------------------------------------------------------------------------
        If OTTCamera.CheckState = CheckState.Checked Then
            ' The application sections start here. Most pair a .cod pattern under Shrink with an
            ' .alx name under ShrinkALX, but some pass only Shrink patterns, and some pass one
            ' bare prefix under both modes.
            MovingFiles("net_rim_bb_camera*", "Shrink")
        End If
        If OTTBluetooth.CheckState = CheckState.Checked Then
            ' With * on both sides, this pattern's word can appear anywhere in a name, so its
            ' reach is wider than the prefix on the next line. The two calls run in this order.
            MovingFiles("*bluetooth*", "Shrink")
            MovingFiles("net_rim_bb_BT*", "Shrink")
        End If
        If OTTVideoCamera.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_videorecorder*", "Shrink")
        End If
        If AccessOptions.CheckState = CheckState.Checked Then
            ' A pattern with no * names a single exact file, so a file spelled any other way is
            ' never handed over by this call.
            MovingFiles("net_rim_bb_medialoader_accessibility.cod", "Shrink")
        End If
        If DefaultDMTree.CheckState = CheckState.Checked Then
            ' The prefix carries no extension, so its match set is not limited to .cod files.
            MovingFiles("net_rim_bb_default102DMtree*", "Shrink")
        End If
        If eScreen.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_escreen_app.cod", "Shrink")
        End If
        If ATTHotSpot.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_hotspotclient_att*", "Shrink")
        End If
        If DoDCerts.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_DoDRootCerts*", "Shrink")
        End If
        If ITPolicyViewer.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_itpolicyviewer*", "Shrink")
        End If
        If MemoPad.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_memo_app*", "Shrink")
            ' The .alx descriptor is passed on its own under ShrinkALX. The Shrink prefix above
            ' has no extension, so its match set is not limited to .cod names.
            MovingFiles("MemoPad-Java.alx", "ShrinkALX")
        End If
        If Slacker.CheckState = CheckState.Checked Then
            ' Both spellings are passed as separate patterns, because neither prefix contains the
            ' other. SlackerRadio* does not start with slacker_radio, and the reverse is also
            ' true.
            MovingFiles("SlackerRadio*.cod", "Shrink")
            MovingFiles("SlackerRadio*.alx", "ShrinkALX")
            ' This second spelling runs after the descriptor call, so the section's three calls go
            ' in the order cod, alx, cod.
            MovingFiles("slacker_radio*.cod", "Shrink")

        End If
        If Tasks.CheckState = CheckState.Checked Then
            ' The .alx descriptor name is exact here. A descriptor spelled any other way is not
            ' passed.
            MovingFiles("net_rim_bb_task_app*", "Shrink")
            MovingFiles("Tasks-Java.alx", "ShrinkALX")
        End If
        If SuretypeT12.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_tid_suretypeT12*", "Shrink")
        End If
        If AppWorld.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_appworld*.cod", "Shrink")
            ' The .cod pattern carries a * before the extension, but the descriptor is an exact
            ' name. A second descriptor with a suffix would not be passed.
            MovingFiles("net_rim_bb_appworld.alx", "ShrinkALX")
        End If
        If DeviceAnalyzer.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_device_analyzer*.cod", "Shrink")
            MovingFiles("net_rim_bb_device_analyzer.alx", "ShrinkALX")
        End If
        If News.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_news*.cod", "Shrink")
            MovingFiles("net_rim_bb_news*.alx", "ShrinkALX")
        End If
        If Plans.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_plans*", "Shrink")
            ' net_rim_bb_plans* under Shrink can already match net_rim_bb_plans.alx, which this
            ' ShrinkALX call also targets. Both calls can therefore aim at the same file, with
            ' Shrink first.
            MovingFiles("net_rim_bb_plans.alx*", "ShrinkALX")
        End If
        If BBProtect.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_dryad*.cod", "Shrink")
            ' net_rim_bbcommons_dryad.cod does not start with net_rim_bb_dryad, because the
            ' "commons" part comes before the underscore. That is why it needs its own exact name.
            MovingFiles("net_rim_bbcommons_dryad.cod", "Shrink")
            MovingFiles("net_rim_bb_dryad.alx", "ShrinkALX")
        End If
        If BBRadio.CheckState = CheckState.Checked Then
            ' Every library in this section is listed by exact name with no wildcard, so only
            ' these six files and the descriptor at the end are passed.
            MovingFiles("CorusAdapter.cod", "Shrink")
            MovingFiles("ClearChannelAdapter.cod", "Shrink")
            MovingFiles("IRadioStreamProvider.cod", "Shrink")
            MovingFiles("PlayerLibrary.cod", "Shrink")
            MovingFiles("net_rim_bb_radio_dial.cod", "Shrink")
            MovingFiles("SlackerAdapter.cod", "Shrink")
            MovingFiles("net_rim_bb_radio_dial.alx", "ShrinkALX")
        End If
        If Backup.CheckState = CheckState.Checked Then
            ' Here the .alx pattern runs before the .cod pattern, which is the reverse of most
            ' sections.
            MovingFiles("BackupAssistant*.alx", "ShrinkALX")
            MovingFiles("BackupAssistant*.cod", "Shrink")
        End If
        If BBMMusic.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_bbcm*.cod", "Shrink")
            MovingFiles("net_rim_bb_bbcm.alx", "ShrinkALX")
        End If
        If Movitalk.CheckState = CheckState.Checked Then
            ' These two code files share no prefix with the KodiakPTT descriptor, so each one is
            ' named exactly.
            MovingFiles("KnJCDE.cod", "Shrink")
            MovingFiles("net_rim_bb_phone_ptt_app.cod", "Shrink")
            MovingFiles("KodiakPTT*.alx", "ShrinkALX")
        End If
        If YouTube.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_youtube*.cod", "Shrink")
            MovingFiles("net_rim_bb_youtube*.alx", "ShrinkALX")
        End If
        If Podcasts.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_podcasts*.cod", "Shrink")
            MovingFiles("net_rim_bb_podcasts*.alx", "ShrinkALX")
        End If
        If VZWNameID.CheckState = CheckState.Checked Then
            ' VZWNameID passes only a descriptor and no .cod pattern. The Cequint code files are
            ' passed by the TMONameID section further down.
            MovingFiles("BBCequintVerizon.alx", "ShrinkALX")
        End If
        If VZWPTT.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_phone_vz_ptt*", "Shrink")
            MovingFiles("MPTT.cod", "Shrink")
            ' This alert-tone file name also starts with net_rim_bb_medialoader_ringtones, so the
            ' Ringtones section passes it again when both boxes are checked.
            MovingFiles("net_rim_bb_medialoader_ringtones_verizon_alert_tones.cod", "Shrink")
            MovingFiles("VerizonPTT.alx", "ShrinkALX")
        End If
        If MobileBackup.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_nabsync*", "Shrink")
        End If
        If TMONameID.CheckState = CheckState.Checked Then
            MovingFiles("cequint_tmo_*.cod", "Shrink")
            MovingFiles("net_rim_bb_phone_cequint_proxy*.cod", "Shrink")
            ' BBCequint* and CequintAPI* have no extension, so they cover every file type with
            ' those prefixes. The same BBCequint* prefix also matches BBCequintVerizon.alx, which
            ' VZWNameID passes as a descriptor.
            MovingFiles("BBCequint*", "Shrink")
            MovingFiles("CequintAPI*", "Shrink")
            MovingFiles("BBCequintTMO.alx", "ShrinkALX")

        End If
        If TeleNav.CheckState = CheckState.Checked Then
            MovingFiles("TeleNav*.cod", "Shrink")
            MovingFiles("TeleNav*.alx", "ShrinkALX")
        End If
        If LunarCalendar.CheckState = CheckState.Checked Then
            MovingFiles("LunarCalendar*.cod", "Shrink")
            MovingFiles("LunarCalendar*.alx", "ShrinkALX")
        End If
        If MobileReader.CheckState = CheckState.Checked Then
            MovingFiles("CMRead_v60*.cod", "Shrink")
            MovingFiles("CMRead_v60*.alx", "ShrinkALX")
        End If
        If MobileMarket.CheckState = CheckState.Checked Then
            MovingFiles("MobileMarket*.cod", "Shrink")
            MovingFiles("MobileMarket*.alx", "ShrinkALX")
        End If
        If MusicCN.CheckState = CheckState.Checked Then
            ' Music*.cod is a short prefix: every .cod whose name begins with Music is included,
            ' whatever follows.
            MovingFiles("Music*.cod", "Shrink")
            MovingFiles("Music*.alx", "ShrinkALX")
        End If
        If MyFaves.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_tmo_five.cod", "Shrink")
            ' The leading * lets any name ending in five_icon_library.cod match, whatever comes
            ' before it.
            MovingFiles("*five_icon_library.cod", "Shrink")
        End If
        If Stock.CheckState = CheckState.Checked Then
            MovingFiles("MobileStock*.cod", "Shrink")
            MovingFiles("MobileStock*.alx", "ShrinkALX")
        End If
        If Fetion.CheckState = CheckState.Checked Then
            MovingFiles("Fetion*.cod", "Shrink")
            MovingFiles("Fetion*.alx", "ShrinkALX")
        End If
        If Music.CheckState = CheckState.Checked Then
            ' This prefix also matches the net_rim_bb_medialoader_music names that the Ringtones
            ' section passes in its last call. With both boxes checked, those names are handed
            ' over twice, Music first.
            MovingFiles("net_rim_bb_medialoader_music_*", "Shrink")
        End If
        If Videos.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_medialoader_toolkit*", "Shrink")
            MovingFiles("net_rim_bb_medialoader_video*", "Shrink")
            ' The three video patterns are the narrow versions. The broad medialoader and mediaOTA
            ' prefixes are passed only in the combined section near the end.
            MovingFiles("net_rim_bb_mediaOTA_toolkit*", "Shrink")
        End If
        If VVM.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_vvm*.cod", "Shrink")
            ' net_rim_bb_mbp* is a separate prefix from net_rim_bb_vvm*, so it is listed on its
            ' own under the same box.
            MovingFiles("net_rim_bb_mbp*", "Shrink")
            MovingFiles("net_rim_bb_vvm.alx", "ShrinkALX")

        End If
        If Romanian.CheckState = CheckState.Checked Then
            ' Each language section pairs a locale-suffix pattern with a word pattern. For
            ' example, *_ro.cod matches x_ro.cod but not x_ro_y.cod, because the name must end in
            ' _ro.cod. *romanian*.cod matches the word anywhere in the name.
            MovingFiles("*_ro.cod", "Shrink")
            MovingFiles("*romanian*.cod", "Shrink")
        End If
        If Norwegian.CheckState = CheckState.Checked Then
            MovingFiles("*_no.cod", "Shrink")
            MovingFiles("*norwegian*.cod", "Shrink")
        End If
        If Swedish.CheckState = CheckState.Checked Then
            MovingFiles("*_sv.cod", "Shrink")
            MovingFiles("*swedish*.cod", "Shrink")
        End If
        If Polish.CheckState = CheckState.Checked Then
            MovingFiles("*_pl.cod", "Shrink")
            ' Unlike the other word patterns, *polish* has no .cod ending, so names of any type
            ' containing the word are included.
            MovingFiles("*polish*", "Shrink")
        End If
        If Thai.CheckState = CheckState.Checked Then
            MovingFiles("*_th.cod", "Shrink")
            MovingFiles("*thai*.cod", "Shrink")
            ' Transcoding tables are listed by exact name, because their names contain neither the
            ' suffix nor the word, so the two patterns above never reach them.
            MovingFiles("net_rim_tid_dynamic_transcoding_data_TIS620.cod", "Shrink")
        End If
        If Korean.CheckState = CheckState.Checked Then
            MovingFiles("*_ko.cod", "Shrink")
            MovingFiles("*korean*.cod", "Shrink")
            ' The three Korean tables are passed one by one in this order, each with mode Shrink.
            MovingFiles("net_rim_tid_dynamic_transcoding_data_EUC_KR.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_x_Johab.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_KSC5601.cod", "Shrink")
        End If
        If German.CheckState = CheckState.Checked Then
            MovingFiles("*german*.cod", "Shrink")
            MovingFiles("*_de.cod", "Shrink")
        End If
        If Greek.CheckState = CheckState.Checked Then
            MovingFiles("*greek*.cod", "Shrink")
            MovingFiles("*_el.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_CP1253.cod", "Shrink")
        End If
        If Hebrew.CheckState = CheckState.Checked Then
            MovingFiles("*hebrew*.cod", "Shrink")
            ' *_he_*.cod covers names with another part after the locale. For example, a_he_b.cod
            ' matches this pattern, while *_he.cod on the next line needs the name to end in
            ' _he.cod and would miss it.
            MovingFiles("*_he_*.cod", "Shrink")
            MovingFiles("*_he.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_CP1255.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_CP1256.cod", "Shrink")
        End If
        If Hindi.CheckState = CheckState.Checked Then
            MovingFiles("*_hi.cod", "Shrink")
            ' net_rim_tid_indic.cod is not under the net_rim_font_indic prefix passed by the Indic
            ' box, so checking Hindi and Indic targets different names.
            MovingFiles("net_rim_tid_indic.cod", "Shrink")
        End If
        If Chinese.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_tid_dynamic_ling_data_chinese*.cod", "Shrink")
            MovingFiles("net_rim_tid_chinese*.cod", "Shrink")
            MovingFiles("*pinyin*.cod", "Shrink")
            MovingFiles("*_zh.cod", "Shrink")
            ' As with Hebrew, *_zh_*.cod catches names with a region or variant after _zh, which
            ' *_zh.cod on the line above misses.
            MovingFiles("*_zh_*.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_ling_data_HK*.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_Big5_HKSCS.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_EUC_CN.cod", "Shrink")

        End If
        If Croatian.CheckState = CheckState.Checked Then
            MovingFiles("*croatian*.cod", "Shrink")
            MovingFiles("*_hr.cod", "Shrink")
        End If
        If Czech.CheckState = CheckState.Checked Then
            MovingFiles("*czech*.cod", "Shrink")
            MovingFiles("*_cs.cod", "Shrink")
        End If
        If Hungarian.CheckState = CheckState.Checked Then
            MovingFiles("*hungarian*.cod", "Shrink")
            MovingFiles("*_hu.cod", "Shrink")
        End If
        If Turkish.CheckState = CheckState.Checked Then
            MovingFiles("*turkish*.cod", "Shrink")
            MovingFiles("*_tr.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_CP1254.cod", "Shrink")
        End If
        If UKEnglish.CheckState = CheckState.Checked Then
            ' *_gb* has no extension and no anchor, so any name containing _gb anywhere is passed.
            ' Both a_gb.cod and a_gbx.dat would match.
            MovingFiles("*_gb*", "Shrink")
        End If
        If Vietnamese.CheckState = CheckState.Checked Then
            MovingFiles("*vietnamese*.cod", "Shrink")
            MovingFiles("*_vi.cod", "Shrink")
            ' The leading * allows any text before the exact resource name, so a file named only
            ' with that resource name also matches.
            MovingFiles("*net_rim_platform_resource__vi__MultiTap.cod", "Shrink")
        End If
        If Indonesian.CheckState = CheckState.Checked Then
            MovingFiles("*indonesian*.cod", "Shrink")
            MovingFiles("*_id.cod", "Shrink")
        End If
        If Financial.CheckState = CheckState.Checked Then
            ' Financial, Medical and Legal each pass one word-list prefix and never overlap each
            ' other, because the word follows the same fixed net_rim_tid_dynamic_ling_data_ stem.
            MovingFiles("net_rim_tid_dynamic_ling_data_financial*.cod", "Shrink")

        End If
        If Medical.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_tid_dynamic_ling_data_medical*.cod", "Shrink")
        End If
        If Legal.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_tid_dynamic_ling_data_legal*.cod", "Shrink")
        End If
        If Afrikaans.CheckState = CheckState.Checked Then
            MovingFiles("*_af.cod", "Shrink")
            MovingFiles("*afrikaans*.cod", "Shrink")
        End If
        If Arabic.CheckState = CheckState.Checked Then
            MovingFiles("*_ar.cod", "Shrink")
            MovingFiles("*arabic*.cod", "Shrink")
        End If
        If Basque.CheckState = CheckState.Checked Then
            MovingFiles("*_eu.cod", "Shrink")
            MovingFiles("*basque*.cod", "Shrink")
        End If
        If Catalan.CheckState = CheckState.Checked Then
            MovingFiles("*catalan*.cod", "Shrink")
            MovingFiles("*_ca.cod", "Shrink")
        End If
        If French.CheckState = CheckState.Checked Then
            MovingFiles("*french*.cod", "Shrink")
            MovingFiles("*_fr.cod", "Shrink")
        End If
        If Spanish.CheckState = CheckState.Checked Then
            MovingFiles("*spanish*.cod", "Shrink")
            MovingFiles("*_es.cod", "Shrink")
            ' *_es.cod requires the name to end in _es.cod, so x_es_MX.cod is not covered by it
            ' and gets its own pattern.
            MovingFiles("*_es_MX.cod", "Shrink")
        End If
        If Portuguese.CheckState = CheckState.Checked Then
            MovingFiles("*portuguese*.cod", "Shrink")
            MovingFiles("*_pt.cod", "Shrink")
            ' Likewise, x_pt_br.cod does not end in _pt.cod, so the Brazilian variant needs the
            ' third pattern.
            MovingFiles("*_pt_br.cod", "Shrink")
        End If
        If Dutch.CheckState = CheckState.Checked Then
            MovingFiles("*dutch*.cod", "Shrink")
            MovingFiles("*_du.cod", "Shrink")
            ' Dutch passes both _du and _nl suffixes, so files using either code are included.
            MovingFiles("*_nl.cod", "Shrink")
        End If
        If Danish.CheckState = CheckState.Checked Then
            MovingFiles("*danish*.cod", "Shrink")
            MovingFiles("*_da.cod", "Shrink")
        End If
        If Galician.CheckState = CheckState.Checked Then
            MovingFiles("*galician*.cod", "Shrink")
            MovingFiles("*_gl.cod", "Shrink")
        End If
        If Italian.CheckState = CheckState.Checked Then
            MovingFiles("*italian*.cod", "Shrink")
            MovingFiles("*_it.cod", "Shrink")
        End If
        ' The Japanese language box also adds three character-set tables by exact name, none of
        ' which contains the word or the _ja suffix.
        If Japanese.CheckState = CheckState.Checked Then
            MovingFiles("*japanese*.cod", "Shrink")
            MovingFiles("*_ja.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_Shift_JIS.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_EUC_JP.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_ISO_2022_JP.cod", "Shrink")
        End If
        If Russian.CheckState = CheckState.Checked Then
            MovingFiles("*russian*.cod", "Shrink")
            MovingFiles("*_ru.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_CP1251.cod", "Shrink")
            MovingFiles("net_rim_tid_dynamic_transcoding_data_KOI8_R.cod", "Shrink")
        End If
        If SMime.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_smime*.cod", "Shrink")
        End If
        If BBM.CheckState = CheckState.Checked Then
            MovingFiles("BlackBerryMessenger.alx", "ShrinkALX")
            ' net_rim_bb_qm_peer* is a prefix, while the four files after it are exact names that
            ' do not start with it. net_rim_bbgroup* has no underscore after bb, so no net_rim_bb_
            ' prefix covers it.
            MovingFiles("net_rim_bb_qm_peer*.cod", "Shrink")
            MovingFiles("net_rim_bb_qm_bbm_internal_api.cod", "Shrink")
            MovingFiles("net_rim_bb_qm_lib_barcode.cod", "Shrink")
            MovingFiles("net_rim_bb_qm_platform.cod", "Shrink")
            MovingFiles("net_rim_bb_qm_api.cod", "Shrink")
            MovingFiles("net_rim_bbgroup*.cod", "Shrink")
        End If
        If Maps.CheckState = CheckState.Checked Then
            ' The descriptor is passed whatever OS is chosen. The code files below depend on the
            ' OSFolderBox text, so an item must be selected whenever Maps is checked.
            MovingFiles("net_rim_bb_maps.alx", "ShrinkALX")

            ' The v5.0.0 branch passes a different family of names than the later versions. An
            ' item matching none of v5.0.0, v6.0.0, v7.0.0 or v7.1.0 gets only the descriptor
            ' above.
            If OSFolderBox.SelectedItem.ToString.Contains("v5.0.0") Then
                MovingFiles("net_rim_bb_lbs.cod", "Shrink")
                MovingFiles("net_rim_bb_lbs_api.cod", "Shrink")
                MovingFiles("net_rim_bb_lbs_lib.cod", "Shrink")
                MovingFiles("net_rim_bb_lbs_resource*.cod", "Shrink")
                MovingFiles("net_rim_bb_gas.cod", "Shrink")
                MovingFiles("LBS.alx", "ShrinkALX")
            Else
                ' v6.0.0 and v7.0.0 pass the same three patterns in separate branches, so a change
                ' made for one version has to be repeated in the other.
                If OSFolderBox.SelectedItem.ToString.Contains("v6.0.0") Then
                    MovingFiles("net_rim_bb_maps.cod", "Shrink")
                    MovingFiles("net_rim_bb_maps_resource*.cod", "Shrink")
                    MovingFiles("net_rim_bb_maps_help*.cod", "Shrink")
                Else
                    If OSFolderBox.SelectedItem.ToString.Contains("v7.0.0") Then
                        MovingFiles("net_rim_bb_maps.cod", "Shrink")
                        MovingFiles("net_rim_bb_maps_resource*.cod", "Shrink")
                        MovingFiles("net_rim_bb_maps_help*.cod", "Shrink")
                    Else
                        ' v7.1.0 adds two libraries that the three earlier patterns miss:
                        ' net_rim_bb_mapsLib.cod is neither net_rim_bb_maps.cod nor under
                        ' net_rim_bb_maps_resource or net_rim_bb_maps_help.
                        If OSFolderBox.SelectedItem.ToString.Contains("v7.1.0") Then
                            MovingFiles("net_rim_bb_maps.cod", "Shrink")
                            MovingFiles("net_rim_bb_maps_resource*.cod", "Shrink")
                            MovingFiles("net_rim_bb_maps_help*.cod", "Shrink")
                            MovingFiles("net_rim_bb_mapsCatalystLib.cod", "Shrink")
                            MovingFiles("net_rim_bb_mapsLib.cod", "Shrink")
                        End If
                    End If
                End If
            End If
        End If
        If MobileConf.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_conf_api.cod", "Shrink")
            MovingFiles("net_rim_bb_conf.alx", "ShrinkALX")

        End If
        If AIM.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_qm_aim*.cod", "Shrink")
            MovingFiles("aim.alx", "ShrinkALX")
        End If
        If Feeds.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_feeds*.cod", "Shrink")
            MovingFiles("net_rim_bb_feeds.alx", "ShrinkALX")

        End If
        If Gmail.CheckState = CheckState.Checked Then
            ' Patterns with * on both sides, here and in several sections below, match their word
            ' anywhere in a name. They can therefore also reach files of other applications whose
            ' names contain it.
            MovingFiles("*gmail*.cod", "Shrink")
            MovingFiles("*gmail*.alx", "ShrinkALX")
        End If
        If Google.CheckState = CheckState.Checked Then
            MovingFiles("*google*.cod", "Shrink")
            MovingFiles("GoogleTalk.alx", "ShrinkALX")
        End If
        If ICQ.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_qm_icq*.cod", "Shrink")
            ' The descriptor prefix is lower case here, while the .cod prefix starts with
            ' net_rim_bb_qm_. Both are passed exactly as written.
            MovingFiles("icq*.alx", "ShrinkALX")
        End If
        If MSN.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_qm_msn*.cod", "Shrink")
            MovingFiles("WindowsLive*.alx", "ShrinkALX")
        End If
        If MySpace.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_myspace*.cod", "Shrink")
            MovingFiles("net_rim_bb_myspace.alx", "ShrinkALX")
        End If
        If Twitter.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_twitter*.cod", "Shrink")
            MovingFiles("net_rim_bb_twitter.alx", "ShrinkALX")
        End If
        If Yahoo.CheckState = CheckState.Checked Then
            MovingFiles("*yahoo*.cod", "Shrink")
            MovingFiles("Yahoo*.alx", "ShrinkALX")
        End If
        If Facebook.CheckState = CheckState.Checked Then
            MovingFiles("*facebook*.cod", "Shrink")
            MovingFiles("net_rim_bb_facebook.alx", "ShrinkALX")
        End If
        If Flickr.CheckState = CheckState.Checked Then
            MovingFiles("*flickr*.cod", "Shrink")
            ' The .cod pattern is a lower-case word pattern, but the ShrinkALX call uses a
            ' capitalised bare prefix with no extension.
            MovingFiles("Flickr*", "ShrinkALX")
        End If

        ' RemoveDocsToGo already passes every ToGo prefix that the four single boxes below pass.
        ' Checking it together with any of them sends that pattern a second time, after the first
        ' call has finished.
        If RemoveDocsToGo.CheckState = CheckState.Checked Then
            MovingFiles("DocsToGo*.cod", "Shrink")
            MovingFiles("PDFToGo*.cod", "Shrink")
            MovingFiles("SheetToGo*.cod", "Shrink")
            MovingFiles("SlideshowToGo*.cod", "Shrink")
            MovingFiles("WordToGo*.cod", "Shrink")
            MovingFiles("Documents*.alx", "ShrinkALX")

        End If
        If PDFToGo.CheckState = CheckState.Checked Then
            MovingFiles("PDFToGo*.cod", "Shrink")
        End If
        If SheetToGo.CheckState = CheckState.Checked Then
            MovingFiles("SheetToGo*.cod", "Shrink")
        End If
        If SlideshowsToGo.CheckState = CheckState.Checked Then
            MovingFiles("SlideshowToGo*.cod", "Shrink")
        End If
        If WordToGo.CheckState = CheckState.Checked Then
            MovingFiles("WordToGo*.cod", "Shrink")
        End If

        ' The numbered prefixes end in an underscore, so net_rim_theme_100_* matches
        ' net_rim_theme_100_x but not net_rim_theme_1000_x. The named prefixes have no underscore
        ' and match any continuation.
        If Themes.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_theme_bell*", "Shrink")
            MovingFiles("net_rim_theme_vodafone*", "Shrink")
            MovingFiles("net_rim_theme_telekom*", "Shrink")
            MovingFiles("net_rim_theme_att*", "Shrink")
            MovingFiles("net_rim_theme_orange*", "Shrink")
            MovingFiles("net_rim_theme_rogers*", "Shrink")
            MovingFiles("net_rim_theme_telefonica*", "Shrink")
            MovingFiles("net_rim_theme_tim*", "Shrink")
            MovingFiles("net_rim_theme_tmobile*", "Shrink")
            MovingFiles("net_rim_theme_wind*", "Shrink")
            MovingFiles("net_rim_theme_100_*", "Shrink")
            MovingFiles("net_rim_theme_102a_*", "Shrink")
            MovingFiles("net_rim_theme_104_*", "Shrink")
            MovingFiles("net_rim_theme_105_*", "Shrink")
            MovingFiles("net_rim_theme_107_*", "Shrink")
            MovingFiles("net_rim_theme_109_*", "Shrink")
            MovingFiles("net_rim_theme_114_*", "Shrink")
            MovingFiles("net_rim_theme_115_*", "Shrink")
            MovingFiles("net_rim_theme_119_*", "Shrink")
            MovingFiles("net_rim_theme_120_*", "Shrink")
            MovingFiles("net_rim_theme_125_*", "Shrink")
            MovingFiles("net_rim_theme_129_*", "Shrink")
            MovingFiles("net_rim_theme_china_*", "Shrink")

        End If
        If CityID.CheckState = CheckState.Checked Then
            MovingFiles("CityID*.cod", "Shrink")
            MovingFiles("CityID*.alx", "ShrinkALX")
        End If
        If ChineseDictionary.CheckState = CheckState.Checked Then
            MovingFiles("ChineseDictionary*.cod", "Shrink")
            MovingFiles("ChineseDictionary*.alx", "ShrinkALX")
        End If

        If BlockBreaker.CheckState = CheckState.Checked Then
            MovingFiles("BBD2*.cod", "Shrink")
            ' The same prefix is passed under both modes. The Shrink call limits it to .cod, while
            ' the ShrinkALX call has no extension. Most game sections below repeat this shape.
            MovingFiles("BBD2*", "ShrinkALX")
        End If

        If Bejeweled.CheckState = CheckState.Checked Then
            MovingFiles("DemoBTwist.cod", "Shrink")
            MovingFiles("BejeweledTwist*.cod", "Shrink")
            MovingFiles("Bejeweled*", "ShrinkALX")
        End If
        ' The box is named Monoply, but its patterns are spelled Monopoly, and only the patterns
        ' decide what is passed.
        If Monoply.CheckState = CheckState.Checked Then
            MovingFiles("Monopoly*.cod", "Shrink")
            MovingFiles("Monopoly*", "ShrinkALX")
        End If
        If Peggle.CheckState = CheckState.Checked Then
            MovingFiles("Peggle*.cod", "Shrink")
            MovingFiles("Peggle*", "ShrinkALX")
        End If
        If TheSims.CheckState = CheckState.Checked Then
            MovingFiles("TheSims3*.cod", "Shrink")
            MovingFiles("TheSims3*", "ShrinkALX")
        End If
        If Tetris.CheckState = CheckState.Checked Then
            MovingFiles("Tetris*.cod", "Shrink")
            MovingFiles("Tetris*", "ShrinkALX")
        End If
        If Brickbreaker.CheckState = CheckState.Checked Then
            MovingFiles("*brickbreaker*.cod", "Shrink")
            MovingFiles("BrickBreaker*", "ShrinkALX")
        End If
        If WordMole.CheckState = CheckState.Checked Then
            MovingFiles("*wordmole*.cod", "Shrink")
            MovingFiles("WordMole.alx", "ShrinkALX")
        End If
        If Sudoku.CheckState = CheckState.Checked Then
            MovingFiles("Sudoku*.cod", "Shrink")
            MovingFiles("Sudoku*", "ShrinkALX")
        End If
        If Texas.CheckState = CheckState.Checked Then
            ' Both code prefixes are passed before both descriptor prefixes, so the four calls run
            ' as cod, cod, alx, alx.
            MovingFiles("TexasPoker*.cod", "Shrink")
            MovingFiles("THK2*.cod", "Shrink")
            MovingFiles("THK2*", "ShrinkALX")
            MovingFiles("TexasPoker*", "ShrinkALX")
        End If
        If Klondike.CheckState = CheckState.Checked Then
            MovingFiles("Klondike*.cod", "Shrink")
            MovingFiles("Klondike*", "ShrinkALX")
        End If
        If VcastMusic.CheckState = CheckState.Checked Then
            MovingFiles("VCastMusic*.cod", "Shrink")
            MovingFiles("VCastMusic*", "ShrinkALX")
        End If
        If Amazon.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_storefront*.cod", "Shrink")
            ' Two exact descriptor names follow one .cod prefix. The music descriptor is passed
            ' first.
            MovingFiles("net_rim_bb_storefront_music.alx", "ShrinkALX")
            MovingFiles("net_rim_bb_storefront.alx", "ShrinkALX")
        End If
        If AppCenter.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_app_center.cod", "Shrink")
        End If
        If Backgrounds.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_medialoader_backgrounds*", "Shrink")
            MovingFiles("net_rim_bb_mediaOTA_backgrounds*", "Shrink")
        End If
        If HelpFiles.CheckState = CheckState.Checked Then
            ' *help*.cod reaches any .cod with help in its name, including the
            ' net_rim_bb_maps_help names from the Maps section. Checking both sends those names
            ' twice, with Maps first.
            MovingFiles("*help*.cod", "Shrink")
        End If
        If ShrinkEventLog.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_event_log_viewer_app.cod", "Shrink")
        End If
        If G3eWalk.CheckState = CheckState.Checked Then
            MovingFiles("G3eWalk*.cod", "Shrink")
            MovingFiles("G3eWalk*.alx", "ShrinkALX")
        End If
        If OTAUpgrade.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_otaupgrade.cod", "Shrink")
        End If
        If PassApps.CheckState = CheckState.Checked Then
            ' The word pattern catches any .cod containing password, while the descriptor prefix
            ' is narrower.
            MovingFiles("*password*.cod", "Shrink")
            MovingFiles("PasswordKeeper*", "ShrinkALX")
        End If
        If PIMClient.CheckState = CheckState.Checked Then
            MovingFiles("PIMClientBB9*.cod", "Shrink")
            MovingFiles("PIMClientBB9*", "ShrinkALX")
        End If
        If SetupWiz.CheckState = CheckState.Checked Then
            ' Only a v6.0.0 selection gets net_rim_bb_setupwizard.cod. The _app and _images_ names
            ' below are passed for every selection, and an item must be selected whenever this box
            ' is checked.
            If OSFolderBox.SelectedItem.ToString.Contains("v6.0.0") Then

                MovingFiles("net_rim_bb_setupwizard.cod", "Shrink")

            End If
            MovingFiles("net_rim_bb_setupwizard_app.cod", "Shrink")
            MovingFiles("net_rim_bb_setupwizard_images_*.cod", "Shrink")
        End If
        If TTY.CheckState = CheckState.Checked Then
            ' This is the reverse of SetupWiz. The enabler is passed for every selection except
            ' one containing v6.0.0, where the empty Then branch does nothing.
            If OSFolderBox.SelectedItem.ToString.Contains("v6.0.0") Then
            Else
                MovingFiles("net_rim_phone_tty_enabler.cod", "Shrink")

            End If
        End If
        If Vodafone.CheckState = CheckState.Checked Then
            MovingFiles("VodafoneMusic*.cod", "Shrink")
            MovingFiles("VodafoneMusic*", "ShrinkALX")
        End If
        If VAD.CheckState = CheckState.Checked Then
            ' net_rim_vad* has no extension, so every file type under that prefix is included.
            MovingFiles("net_rim_vad*", "Shrink")
        End If
        If VNR.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_voicenotesrecorder.cod", "Shrink")
        End If
        If VZNav.CheckState = CheckState.Checked Then
            MovingFiles("VZNavigator.cod", "Shrink")
            MovingFiles("SMSWakeup.cod", "Shrink")
            MovingFiles("VZNavigator*", "ShrinkALX")
        End If
        If Vcast.CheckState = CheckState.Checked Then
            ' MOD.cod is an exact name, while MOD* under ShrinkALX is a bare prefix, so any
            ' descriptor starting with MOD is included.
            MovingFiles("MOD.cod", "Shrink")
            MovingFiles("MOD*", "ShrinkALX")
        End If
        If Wikitude.CheckState = CheckState.Checked Then
            MovingFiles("Wikitude*.cod", "Shrink")
            MovingFiles("Wikitude*.alx", "ShrinkALX")
        End If
        If Ringtones.CheckState = CheckState.Checked Then
            MovingFiles("net_rim_bb_mediaOTA_ringtones*.cod", "Shrink")
            MovingFiles("net_rim_bb_medialoader_ringtones*.cod", "Shrink")
            ' This call overlaps the Music box's prefix. See the note on the Music section above.
            MovingFiles("net_rim_bb_medialoader_music*.cod", "Shrink")

        End If

        ' And evaluates all three tests without short-circuiting, and the block runs only when
        ' Backgrounds, Ringtones and Videos are all checked. With Backgrounds and Videos checked
        ' but Ringtones not, it is skipped, and each box's own narrower patterns are all that
        ' apply.
        If Backgrounds.CheckState = CheckState.Checked And Ringtones.CheckState = CheckState.Checked And Videos.CheckState = CheckState.Checked Then
            ' This broad prefix also covers medialoader names passed by other sections, such as
            ' net_rim_bb_medialoader_accessibility.cod from AccessOptions. Those names are handed
            ' over again here.
            MovingFiles("net_rim_bb_medialoader_*.cod", "Shrink")
            MovingFiles("net_rim_bb_mediaOTA_*.cod", "Shrink")
        End If

        ' Custom lines are processed only when the box holds something other than empty text, the
        ' full prompt text or the bare example net_rim_bb_*. These are whole-text comparisons, so
        ' the prompt with an extra line added does get processed.
        If CustomShrinkBox.Text = "" Then
        Else
            If CustomShrinkBox.Text = "Enter your custom shrinking items, seperated by line. Example: net_rim_bb_*" Then
            Else
                If CustomShrinkBox.Text = "net_rim_bb_*" Then
                Else
                    ' The status text changes only when custom lines are processed. Otherwise it
                    ' keeps the shrinking message set near the top.
                    Invoke(Sub() ToolStripStatusLabel1.Text = "Shrinking your Custom Shrink files...")
                    'This part of the code is used for removing files in the OS Folder. Enter one filename per line.
                    For Each line As String In Me.CustomShrinkBox.Lines
                        ' FileExists tests a literal path, so a line holding * or ? never passes
                        ' and wildcards typed here are not expanded. A blank line points at the
                        ' Java folder itself, which is a directory, so it is skipped as well. The
                        ' test looks under My.Settings.InstallDir\Java\, where MovingFiles moves from, and only names found
                        ' there are passed on.
                        If My.Computer.FileSystem.FileExists(My.Settings.InstallDir & "\Java\" & line) Then
                            ' Every custom name is passed under mode Shrink, even one ending in
                            ' .alx, because no line is routed to ShrinkALX. A line matching an
                            ' existing file is passed once, exactly as typed.
                            MovingFiles(line, "Shrink")
                        End If

                    Next
                End If
            End If
        End If
        ' Called unconditionally after every section and the custom lines, even when no box was
        ' checked. An exception thrown earlier in DoWork skips it, and BackgroundWorker hands that
        ' exception to RunWorkerCompleted through e.Error.
        Call DeleteVendorXml()
    End Sub
End Class
