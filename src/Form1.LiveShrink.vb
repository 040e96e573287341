Imports System.IO
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports IWshRuntimeLibrary
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs on the BackgroundWorker thread. For each item listed in JavaLoaderBox, it moves
    ''' aside the system files for every ticked box and queues ticked carrier themes. It then starts
    ''' JavaLoader to erase the queued themes on the handset and reports the result.
    ''' </summary>
    Private Sub LiveShrinkWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles LiveShrinkWorker.DoWork


        ' This runs before CodList is reset and before the loop reads JavaLoaderBox.Items.
        ReadDeviceFiles()

        ' CodList is a persisted setting. It is cleared here so the erase command only names
        ' themes found in this run.
        My.Settings.CodList = ""
        ' Invoke runs the assignment on the form's UI thread and returns only after it has run, so
        ' the label shows this text before the loop starts. The status label is reached through
        ' the form because this method runs on the worker thread, which should not change UI state
        ' directly.
        Invoke(Sub() ToolStripStatusLabel1.Text = "Shrinking your OS Live...")


        ' Every tickbox block runs once for each entry in JavaLoaderBox, whatever that entry is. A
        ' ticked box therefore passes the same name to MovingFiles once per listed item. If the
        ' list is empty, no files are moved, no themes are queued, and CodList stays empty.
        For Each Item As String In JavaLoaderBox.Items

            ' Every test in this method compares against CheckState.Checked, so a three-state box
            ' left Indeterminate counts as unticked and passes nothing. An exception from any
            ' MovingFiles call is not caught in this method, so it ends the worker before later
            ' names and before the loader step.
            If OTTCamera.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The first argument is passed as written: some calls carry a '*' or a full .cod
                ' name, others a bare fragment. How each is matched is up to MovingFiles.
                ' "LiveShrink" is passed on every call in this method.
                MovingFiles("net_rim_bb_camera", "LiveShrink")
            End If

            ' Each name in a block is a separate MovingFiles call, so the number of calls grows
            ' with both the names and the listed items. For example, with 40 entries in
            ' JavaLoaderBox and only this box ticked, the loop makes 80 calls: 2 names times 40
            ' items.
            If OTTBluetooth.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("bluetooth", "LiveShrink")
                MovingFiles("net_rim_bb_BT", "LiveShrink")
            End If

            If OTTVideoCamera.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_videorecorder", "LiveShrink")
            End If

            If DefaultDMTree.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' This name already ends in .cod, so it is passed as one full file name rather
                ' than as a fragment shared by a family of files.
                MovingFiles("net_rim_bb_default102DMtree.cod", "LiveShrink")
            End If

            If eScreen.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_escreen_app.cod", "LiveShrink")
            End If

            If AccessOptions.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_medialoader_accessibility", "LiveShrink")
            End If

            If AppWorld.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_appworld", "LiveShrink")
            End If

            If DeviceAnalyzer.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Here the '*' sits between the prefix and the .cod ending, while in the Plans
                ' block below it ends the pattern with no extension after it.
                MovingFiles("net_rim_bb_device_analyzer*.cod", "LiveShrink")
            End If

            If News.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_news", "LiveShrink")
            End If

            If Plans.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_plans*", "LiveShrink")
            End If

            If BBProtect.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_dryad", "LiveShrink")
                MovingFiles("net_rim_bbcommons_dryad", "LiveShrink")
            End If

            If BBRadio.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The six names are passed in the order written, one call each. If one call
                ' throws, the names after it in this block are not reached.
                MovingFiles("CorusAdapter", "LiveShrink")
                MovingFiles("ClearChannelAdapter", "LiveShrink")
                MovingFiles("IRadioStreamProvider", "LiveShrink")
                MovingFiles("PlayerLibrary", "LiveShrink")
                MovingFiles("net_rim_bb_radio_dial", "LiveShrink")
                MovingFiles("SlackerAdapter", "LiveShrink")
            End If

            If ATTHotSpot.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_hotspotclient", "LiveShrink")
            End If

            If DoDCerts.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_DoDRootCerts", "LiveShrink")
            End If

            If ITPolicyViewer.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_itpolicyviewer", "LiveShrink")
            End If

            If MemoPad.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_memo_app", "LiveShrink")
            End If

            If Slacker.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The two names differ in case as well as form: one is mixed-case with no
                ' wildcard, the other is lowercase and ends in '*'. Whether one covers the other
                ' depends on how MovingFiles compares names.
                MovingFiles("SlackerRadio", "LiveShrink")
                MovingFiles("slacker_radio*", "LiveShrink")
            End If

            If Tasks.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_task_app", "LiveShrink")
            End If

            If SuretypeT12.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_tid_suretypeT12", "LiveShrink")
            End If

            If VZWNameID.CheckState = System.Windows.Forms.CheckState.Checked Then
            End If

            If VZWPTT.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Two of the three names are full .cod names. net_rim_bb_phone_vz_ptt has no
                ' extension and is passed as a prefix-style fragment.
                MovingFiles("MPTT.cod", "LiveShrink")
                MovingFiles("net_rim_bb_phone_vz_ptt", "LiveShrink")
                MovingFiles("net_rim_bb_medialoader_ringtones_verizon_alert_tones.cod", "LiveShrink")
            End If

            If MobileBackup.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_nabsync", "LiveShrink")
            End If

            If TMONameID.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' This box passes four names, so each listed item adds four calls.
                MovingFiles("cequint_tmo", "LiveShrink")
                MovingFiles("net_rim_bb_phone_cequint_proxy", "LiveShrink")
                MovingFiles("BBCequint", "LiveShrink")
                MovingFiles("CequintAPI", "LiveShrink")
            End If

            If TeleNav.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("TeleNav", "LiveShrink")
            End If

            If LunarCalendar.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("LunarCalendar", "LiveShrink")
            End If

            If MobileMarket.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("MobileMarket", "LiveShrink")
            End If

            If MobileReader.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("CMRead_v60", "LiveShrink")
            End If

            If MusicCN.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("Music", "LiveShrink")
            End If

            If MyFaves.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Both names are full .cod names, so this box names exactly two files rather than
                ' a family.
                MovingFiles("net_rim_tmo_five.cod", "LiveShrink")
                MovingFiles("five_icon_library.cod", "LiveShrink")
            End If

            If Stock.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("MobileStock", "LiveShrink")
            End If

            If Fetion.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("Fetion", "LiveShrink")
            End If

            If Podcasts.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("podcasts", "LiveShrink")
            End If

            If Music.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_medialoader_music", "LiveShrink")
            End If

            If Videos.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' net_rim_bb_medialoader_video starts with the string net_rim_bb_medialoader_,
                ' which the combined media block near the end also passes when its three boxes are
                ' all ticked.
                MovingFiles("net_rim_bb_medialoader_video", "LiveShrink")
                ' This name and the next end in an underscore, so they are prefixes for a family
                ' of toolkit files rather than single names.
                MovingFiles("net_rim_bb_mediaOTA_toolkit_", "LiveShrink")
                MovingFiles("net_rim_bb_medialoader_toolkit_", "LiveShrink")
            End If

            If VVM.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_vvm", "LiveShrink")
                MovingFiles("net_rim_bb_mbp", "LiveShrink")
            End If

            ' The YouTube box also moves the Wikitude files, in a separate block from the youtube
            ' files.
            If YouTube.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("Wikitude", "LiveShrink")
            End If

            If YouTube.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("youtube", "LiveShrink")
            End If

            If Movitalk.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Both names carry the .cod ending and are passed as full file names.
                MovingFiles("net_rim_bb_phone_ptt_app.cod", "LiveShrink")
                MovingFiles("KnJCDE.cod", "LiveShrink")
            End If

            If Romanian.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Most language boxes follow this pair: a locale fragment ending in .cod, which
                ' has no net_rim_ prefix, and a lowercase language word. Both go to MovingFiles,
                ' so whatever either one matches is covered.
                MovingFiles("_ro.cod", "LiveShrink")
                MovingFiles("romanian", "LiveShrink")
            End If

            If Norwegian.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_no.cod", "LiveShrink")
                MovingFiles("norwegian", "LiveShrink")
            End If

            If Swedish.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_sv.cod", "LiveShrink")
                MovingFiles("swedish", "LiveShrink")
            End If

            If Polish.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_pl.cod", "LiveShrink")
                MovingFiles("polish", "LiveShrink")
            End If

            If Thai.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_th.cod", "LiveShrink")
                MovingFiles("thai", "LiveShrink")
                ' Beyond the usual pair, Thai adds one full transcoding data file, so it makes
                ' three calls per listed item.
                MovingFiles("net_rim_tid_dynamic_transcoding_data_TIS620.cod", "LiveShrink")
            End If

            If Korean.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_ko.cod", "LiveShrink")
                MovingFiles("korean", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_EUC_KR.cod", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_x_Johab.cod", "LiveShrink")
                ' Korean adds three transcoding data files to the pair, so each listed item makes
                ' five calls for this box.
                MovingFiles("net_rim_tid_dynamic_transcoding_data_KSC5601.cod", "LiveShrink")
            End If

            If German.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_de.cod", "LiveShrink")
                MovingFiles("german", "LiveShrink")
            End If

            If Greek.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_el.cod", "LiveShrink")
                MovingFiles("greek", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_CP1253.cod", "LiveShrink")
            End If

            If Hebrew.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_he.cod", "LiveShrink")
                MovingFiles("hebrew", "LiveShrink")
                ' Hebrew passes two locale fragments: "_he.cod" with the extension and "_he_"
                ' without it. It also adds two transcoding data files, five names in all.
                MovingFiles("_he_", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_CP1255.cod", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_CP1256.cod", "LiveShrink")
            End If

            If Hindi.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_hi.cod", "LiveShrink")
                MovingFiles("net_rim_tid_indic.cod", "LiveShrink")
            End If

            If Chinese.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Chinese passes ten names, the most of any language box. With 3 listed items it
                ' makes 30 calls. Three of the names are region fragments without a .cod ending.
                MovingFiles("net_rim_tid_dynamic_ling_data_chinese", "LiveShrink")
                MovingFiles("net_rim_tid_chinese", "LiveShrink")
                MovingFiles("pinyin", "LiveShrink")
                MovingFiles("_zh.cod", "LiveShrink")
                MovingFiles("_zh_CN", "LiveShrink")
                MovingFiles("_zh_TW", "LiveShrink")
                MovingFiles("_zh_HK", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_ling_data_HK", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_Big5_HKSCS.cod", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_EUC_CN.cod", "LiveShrink")
            End If

            If Croatian.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_hr.cod", "LiveShrink")
                MovingFiles("croatian", "LiveShrink")
            End If

            If Czech.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_cs.cod", "LiveShrink")
                MovingFiles("czech", "LiveShrink")
            End If

            If Hungarian.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_hu.cod", "LiveShrink")
                MovingFiles("hungarian", "LiveShrink")
            End If

            If Indonesian.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' "_id" has no .cod ending, unlike most locale fragments here, so it is passed as
                ' a shorter fragment than the others.
                MovingFiles("_id", "LiveShrink")
                MovingFiles("indonesian", "LiveShrink")
            End If

            If Vietnamese.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_vi.cod", "LiveShrink")
                MovingFiles("vietnamese", "LiveShrink")
                ' This third name is passed exactly as written, with its double underscore, like
                ' every other literal in this method.
                MovingFiles("net_rim_platform_resource__vi__MultiTap", "LiveShrink")
            End If

            If Turkish.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_tr.cod", "LiveShrink")
                MovingFiles("turkish", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_CP1254.cod", "LiveShrink")
            End If

            If UKEnglish.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' UKEnglish passes only a short locale fragment, with no language word and no .cod
                ' ending.
                MovingFiles("_gb", "LiveShrink")
            End If

            If Financial.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The Financial, Medical and Legal boxes each pass one
                ' net_rim_tid_dynamic_ling_data_ name, with no locale fragment.
                MovingFiles("net_rim_tid_dynamic_ling_data_financial", "LiveShrink")
            End If

            If Medical.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_tid_dynamic_ling_data_medical", "LiveShrink")
            End If

            If Legal.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_tid_dynamic_ling_data_legal", "LiveShrink")
            End If

            If Afrikaans.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_af.cod", "LiveShrink")
                MovingFiles("afrikaans", "LiveShrink")
            End If

            If Arabic.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_ar.cod", "LiveShrink")
                MovingFiles("arabic", "LiveShrink")
            End If

            If Basque.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_eu.cod", "LiveShrink")
                MovingFiles("basque", "LiveShrink")
            End If

            If Catalan.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_ca.cod", "LiveShrink")
                MovingFiles("catalan", "LiveShrink")
            End If

            If French.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_fr.cod", "LiveShrink")
                MovingFiles("french", "LiveShrink")
            End If

            If Spanish.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_es.cod", "LiveShrink")
                ' Spanish passes a regional fragment as well as the base one, so it makes three
                ' calls per item.
                MovingFiles("_es_MX.cod", "LiveShrink")
                MovingFiles("spanish", "LiveShrink")
            End If

            If Portuguese.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_pt.cod", "LiveShrink")
                MovingFiles("portuguese", "LiveShrink")
                ' Portuguese also passes a regional fragment, after the language word, so it too
                ' makes three calls per item.
                MovingFiles("_pt_br.cod", "LiveShrink")
            End If

            If Dutch.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_du.cod", "LiveShrink")
                MovingFiles("dutch", "LiveShrink")
                ' Dutch passes two locale fragments that end in .cod as well as the language word,
                ' three names in all.
                MovingFiles("_nl.cod", "LiveShrink")
            End If

            If Danish.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_dal.cod", "LiveShrink")
                MovingFiles("danish", "LiveShrink")
            End If

            If Galician.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_gl.cod", "LiveShrink")
                MovingFiles("galician", "LiveShrink")
            End If

            If Italian.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_it.cod", "LiveShrink")
                MovingFiles("italian", "LiveShrink")
            End If

            If Japanese.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_ja.cod", "LiveShrink")
                MovingFiles("japanese", "LiveShrink")
                ' Japanese adds three full transcoding data files to the pair, five names per
                ' item.
                MovingFiles("net_rim_tid_dynamic_transcoding_data_Shift_JIS.cod", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_EUC_JP.cod", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_ISO_2022_JP.cod", "LiveShrink")
            End If

            If Russian.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("_ru.cod", "LiveShrink")
                MovingFiles("russian", "LiveShrink")
                ' Russian adds two full transcoding data files to the pair.
                MovingFiles("net_rim_tid_dynamic_transcoding_data_CP1251.cod", "LiveShrink")
                MovingFiles("net_rim_tid_dynamic_transcoding_data_KOI8_R.cod", "LiveShrink")
            End If

            If SMime.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_smime", "LiveShrink")
            End If

            If BBM.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' BBM passes seven names. Five end in .cod and are full names, while
                ' net_rim_bb_qm_peer and net_rim_bbgroup have no extension.
                ' net_rim_bb_qm_peer_resource_en.cod, passed last, starts with the
                ' net_rim_bb_qm_peer fragment passed two lines earlier.
                MovingFiles("net_rim_bb_qm_bbm_internal_api.cod", "LiveShrink")
                MovingFiles("net_rim_bb_qm_platform.cod", "LiveShrink")
                MovingFiles("net_rim_bb_qm_peer", "LiveShrink")
                MovingFiles("net_rim_bb_qm_lib_barcode.cod", "LiveShrink")
                MovingFiles("net_rim_bb_qm_api.cod", "LiveShrink")
                MovingFiles("net_rim_bbgroup", "LiveShrink")
                MovingFiles("net_rim_bb_qm_peer_resource_en.cod", "LiveShrink")
            End If

            If Maps.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' SelectedItem must be set when Maps is ticked, because calling ToString on
                ' Nothing throws. Only the first matching version branch runs. An OS folder that
                ' matches none of the four version strings moves no Maps files here, but the block
                ' below still runs.
                If OSFolderBox.SelectedItem.ToString.Contains("v5.0.0") Then
                    ' The strings are tested in order and none of them contains another, so an
                    ' item cannot be caught by an earlier branch by mistake. For example, a folder
                    ' name holding "v7.1.0" fails the "v7.0.0" test, because the characters differ
                    ' at "1", and reaches the last branch.
                    MovingFiles("net_rim_bb_lbs.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_lbs_api.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_lbs_lib.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_lbs_resource*.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_gas.cod", "LiveShrink")
                ElseIf OSFolderBox.SelectedItem.ToString.Contains("v6.0.0") Then
                    ' This branch and the v7.0.0 branch pass the same three names.
                    MovingFiles("net_rim_bb_maps.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_maps_resource*.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_maps_help*.cod", "LiveShrink")
                ElseIf OSFolderBox.SelectedItem.ToString.Contains("v7.0.0") Then
                    MovingFiles("net_rim_bb_maps.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_maps_resource*.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_maps_help*.cod", "LiveShrink")
                ElseIf OSFolderBox.SelectedItem.ToString.Contains("v7.1.0") Then
                    ' The v7.1.0 branch passes the three names of the v6 and v7.0.0 branches plus
                    ' two library files, five in all.
                    MovingFiles("net_rim_bb_maps.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_maps_resource*.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_maps_help*.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_mapsCatalystLib.cod", "LiveShrink")
                    MovingFiles("net_rim_bb_mapsLib.cod", "LiveShrink")
                End If
            End If

            ' This is separate from the version branches above, so net_rim_bb_conf_api is moved
            ' for any OS folder whenever Maps is ticked.
            If Maps.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_conf_api", "LiveShrink")
            End If

            If AIM.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("qm_aim", "LiveShrink")
            End If

            If Feeds.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_feeds", "LiveShrink")
            End If

            If Gmail.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("gmail", "LiveShrink")
            End If

            If Google.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' This is a bare lowercase word with no prefix or extension, one of the shortest
                ' fragments in this method. How widely it reaches depends on how MovingFiles
                ' matches it.
                MovingFiles("google", "LiveShrink")
            End If

            If ICQ.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_qm_icq", "LiveShrink")
            End If

            If MSN.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_qm_msn", "LiveShrink")
            End If

            If MySpace.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_myspace", "LiveShrink")
            End If

            If Twitter.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_twitter", "LiveShrink")
            End If

            If Yahoo.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("yahoo", "LiveShrink")
            End If

            If Facebook.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("facebook", "LiveShrink")
            End If

            If Flickr.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("flickr", "LiveShrink")
            End If

            If RemoveDocsToGo.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Removing the whole suite also passes the four single-app names. If their own
                ' boxes are ticked too, the same names are passed again below.
                MovingFiles("DocsToGo", "LiveShrink")
                MovingFiles("PDFToGo", "LiveShrink")
                MovingFiles("SheetToGo", "LiveShrink")
                MovingFiles("SlideshowToGo", "LiveShrink")
                MovingFiles("WordToGo", "LiveShrink")
            End If

            If PDFToGo.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' With both the suite box and this box ticked, PDFToGo reaches MovingFiles twice
                ' for each listed item: once from the suite block and once here.
                MovingFiles("PDFToGo", "LiveShrink")
            End If

            If SheetToGo.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("SheetToGo", "LiveShrink")
            End If

            If SlideshowsToGo.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("SlideshowToGo", "LiveShrink")
            End If

            If WordToGo.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("WordToGo", "LiveShrink")
            End If

            If Arial.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Every name passed by the font boxes starts with net_rim_font_ and has no
                ' extension.
                MovingFiles("net_rim_font_arial", "LiveShrink")
            End If

            If ArabicFont.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_arabic", "LiveShrink")
            End If

            If Courier.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_courier", "LiveShrink")
            End If

            If Emoji.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_emoji", "LiveShrink")
            End If

            If European.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_european", "LiveShrink")
            End If

            If Georgia.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_georgia", "LiveShrink")
            End If

            If GlobalFont.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_global", "LiveShrink")
            End If

            If Indic.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_indic", "LiveShrink")
            End If

            If JapaneseFont.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_japanese", "LiveShrink")
            End If

            If Latin.CheckState = System.Windows.Forms.CheckState.Checked Then
            End If

            If Misc.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_misc", "LiveShrink")
            End If

            ' The Misc box moves the monotype fonts as well as the misc fonts.
            If Misc.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_monotype", "LiveShrink")
            End If

            If Tahoma.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_tahoma", "LiveShrink")
            End If

            If ThaiFont.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_thai", "LiveShrink")
            End If

            If Times.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_times", "LiveShrink")
            End If

            If Trebuchet.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_trebuchet", "LiveShrink")
            End If

            If Verdana.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_font_verdana", "LiveShrink")
            End If

            ' This is the only block that uses Item. Theme files are not moved: names taken from
            ' the handset list are queued in CodList, and the loader erases them on the device
            ' after the loop.
            If Themes.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Each test is a substring match on the listed name. A carrier prefix such as
                ' net_rim_theme_tim catches every listed name that contains it, whatever its
                ' resolution or suffix.
                If Item.Contains("net_rim_theme_china") Then
                    ' The Contains check on the whole list keeps a name from being queued twice
                    ' when it matches several patterns or repeats in JavaLoaderBox. It is a plain
                    ' substring test, so a name that is part of one already queued is also
                    ' skipped. Names are added at the front with a space after them. For example,
                    ' "a.cod" then "b.cod" gives "b.cod a.cod ".
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If

                End If

                ' String.Contains is an ordinal, case-sensitive test, so an item written in
                ' capitals does not match any of these lowercase patterns and is not queued.
                If Item.Contains("net_rim_theme_bell") Then
                    ' For example, if CodList already holds "net_rim_theme_att_a.cod " and the
                    ' current item is exactly "net_rim_theme_att", that item is found inside the
                    ' list text and is not added, even though it is a different name.
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_telekom") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_vodafone") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                ' Full .cod names are matched with Contains as well, so a listed entry that only
                ' embeds the name still counts.
                If Item.Contains("net_rim_theme_100_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_102a_icon_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_104_zen_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_105_zen_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_107_zen_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_109_zen_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_114_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_115_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_119_icon_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_120_green_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_120_today_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_125_today_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_125_zen_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                ' Every full name in this run is a 320x240 variant. A listed theme with the same
                ' number but another resolution does not contain these strings, so these tests do
                ' not queue it. It is queued only if a carrier prefix test matches it.
                If Item.Contains("net_rim_theme_129_320x240_b.cod") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_att") Then
                    ' The carrier tests below are prefixes, so one test can queue many listed
                    ' names, one per loop iteration. Each item still passes through all of these
                    ' tests in turn.
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_orange") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_rogers") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_telefonica") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_tim") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_tmobile") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

                If Item.Contains("net_rim_theme_wind") Then
                    If My.Settings.CodList.Contains(Item) Then
                    Else
                        My.Settings.CodList = Item & " " & My.Settings.CodList
                    End If
                End If

            End If

            If CityID.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("CityID", "LiveShrink")
            End If

            If ChineseDictionary.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("ChineseDictionary", "LiveShrink")
            End If

            If BlockBreaker.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("BBD2", "LiveShrink")
            End If

            If Bejeweled.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("DemoBTwist.cod", "LiveShrink")
                ' The first name is a full .cod file and the second has no extension, so this box
                ' passes one exact name and one fragment.
                MovingFiles("BejeweledTwist", "LiveShrink")
            End If

            If Monoply.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("Monopoly", "LiveShrink")
            End If

            If Peggle.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("Peggle", "LiveShrink")
            End If

            If TheSims.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("TheSims3", "LiveShrink")
            End If

            If Tetris.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("Tetris", "LiveShrink")
            End If

            If Brickbreaker.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("brickbreaker", "LiveShrink")
            End If

            If WordMole.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("wordmole", "LiveShrink")
            End If

            If Sudoku.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("Sudoku", "LiveShrink")
            End If

            If Texas.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("TexasPoker", "LiveShrink")
                ' Texas passes two unrelated names, each as its own call.
                MovingFiles("THK2", "LiveShrink")
            End If

            If Klondike.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("Klondike", "LiveShrink")
            End If

            If VcastMusic.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("VCastMusic", "LiveShrink")
            End If

            If Amazon.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_storefront", "LiveShrink")
            End If

            If AppCenter.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_app_center.cod", "LiveShrink")
            End If

            If Backgrounds.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_medialoader_backgrounds", "LiveShrink")
            End If

            If HelpFiles.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' "help" is a four-letter lowercase word with no prefix, so its reach depends
                ' entirely on how MovingFiles matches fragments.
                MovingFiles("help", "LiveShrink")
            End If

            If ShrinkEventLog.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' This name and the OTA upgrade name below are full .cod names, each naming a
                ' single file.
                MovingFiles("net_rim_event_log_viewer_app.cod", "LiveShrink")
            End If

            If G3eWalk.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("G3eWalk", "LiveShrink")
            End If

            If OTAUpgrade.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_otaupgrade.cod", "LiveShrink")
            End If

            If PassApps.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' "password" is a bare lowercase word. The same box also passes PIMClientBB9 in
                ' the block that follows.
                MovingFiles("password", "LiveShrink")
            End If

            ' The PassApps box moves both the password files and PIMClientBB9.
            If PassApps.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("PIMClientBB9", "LiveShrink")
            End If

            If SetupWiz.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_setupwizard_app.cod", "LiveShrink")
                ' The first name is a full .cod file. The second ends in an underscore and works
                ' as a prefix for the setup images.
                MovingFiles("net_rim_bb_setupwizard_images_", "LiveShrink")
            End If

            If TTY.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_phone_tty_enabler.cod", "LiveShrink")
            End If

            If Vodafone.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("VodafoneMusic", "LiveShrink")
            End If

            If VAD.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_vad", "LiveShrink")
            End If

            If VNR.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_voicenotesrecorder.cod", "LiveShrink")
            End If

            If VZNav.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Both names are full .cod files, so this box names exactly two files.
                MovingFiles("VZNavigator.cod", "LiveShrink")
                MovingFiles("SMSWakeup.cod", "LiveShrink")
            End If

            If Vcast.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("MOD.cod", "LiveShrink")
            End If

            If Backup.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("BackupAssistant", "LiveShrink")
            End If

            If BBMMusic.CheckState = System.Windows.Forms.CheckState.Checked Then
                MovingFiles("net_rim_bb_bbcm", "LiveShrink")
            End If

            ' Ringtones also passes net_rim_bb_medialoader_music, the same name the Music box
            ' uses.
            If Ringtones.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The first two names end in ringtones and share their prefixes with the combined
                ' media block below.
                MovingFiles("net_rim_bb_mediaOTA_ringtones", "LiveShrink")
                MovingFiles("net_rim_bb_medialoader_ringtones", "LiveShrink")
                MovingFiles("net_rim_bb_medialoader_music", "LiveShrink")
            End If

            ' The bare medialoader_ and mediaOTA_ prefixes cover the backgrounds, ringtones, music
            ' and video files from the separate boxes above. They are moved only when all three of
            ' Backgrounds, Ringtones and Videos are ticked, so media from an unticked category is
            ' left in place.
            If Backgrounds.CheckState = CheckState.Checked And Ringtones.CheckState = CheckState.Checked And Videos.CheckState = CheckState.Checked Then
                MovingFiles("net_rim_bb_medialoader_", "LiveShrink")
                MovingFiles("net_rim_bb_mediaOTA_", "LiveShrink")
            End If

            ' An empty box is skipped. So are the box's hint text and the sample pattern shown in
            ' it, so they are never treated as shrink items.
            If CustomShrinkBox.Text = "" Then
            ElseIf CustomShrinkBox.Text = "Enter your custom shrinking items, seperated by line. Example: net_rim_bb_*" Then
            ElseIf CustomShrinkBox.Text = "net_rim_bb_*" Then
            Else

                ' This block sits inside the item loop, so the status text is set again and every
                ' custom line is checked again for each entry in JavaLoaderBox.
                Invoke(Sub() ToolStripStatusLabel1.Text = "Shrinking your Custom Shrink files...")
                ' Lines also returns blank lines and any trailing empty line. The file check below
                ' filters these out.
                For Each CustomShrinkItem As String In CustomShrinkBox.Lines
                    ' Each line must name an existing file in the Java folder under InstallDir,
                    ' so blank lines and names that don't match a file are skipped. A line that
                    ' passes is handed to MovingFiles exactly as typed.
                    If My.Computer.FileSystem.FileExists(My.Settings.InstallDir & "\Java\" & CustomShrinkItem) Then
                        ' The existence test reads only the Java folder under InstallDir. A line
                        ' that passes for one listed item is tested again on the next pass and, if
                        ' still present, reaches MovingFiles again.
                        MovingFiles(CustomShrinkItem, "LiveShrink")
                    End If

                Next
            End If

        Next


        ' The loader is set up only after the loop has finished, so CodList holds every theme name
        ' queued across all listed items.
        Dim LoaderProcess As New System.Diagnostics.Process()
        ' The password is escaped for the usual Windows command-line rules, because it sits inside
        ' a double-quoted argument. Any run of backslashes in front of a quote is doubled and the
        ' quote gets its own backslash. For example, x\"y becomes x\\\"y, which the loader reads
        ' back as x\"y.
        Dim QuotedPass As String = Regex.Replace(DevicePass.Text, "(\\*)""", "$1$1\""")
        ' Backslashes at the very end are doubled because the closing quote comes right after
        ' them. Without this, a trailing backslash would escape that quote and run the password
        ' into the next argument. For example, a"b\ becomes a\"b\\, the command holds "-wa\"b\\",
        ' and the loader gets the password a"b\.
        QuotedPass = Regex.Replace(QuotedPass, "(\\+)$", "$1$1")
        ' The -w switch and the password are quoted together, so a password with spaces stays one
        ' argument. CodList is added unquoted: its names are split on spaces, and the trailing
        ' space it always has does no harm. The loader is started even when CodList is empty.
        Dim LoaderStartInfo As New System.Diagnostics.ProcessStartInfo("JavaLoader.exe", " ""-w" & QuotedPass & """ erase -f " & My.Settings.CodList)
        ' UseShellExecute must be False. RedirectStandardOutput throws otherwise, and
        ' CreateNoWindow is only honoured without the shell.
        LoaderStartInfo.UseShellExecute = False
        ' CreateNoWindow keeps a console window from appearing for the loader. This only works
        ' because the shell is not used.
        LoaderStartInfo.CreateNoWindow = True
        ' Redirecting standard output is what makes StandardOutput readable below. Without it,
        ' reading the stream throws InvalidOperationException. Standard error is not redirected,
        ' so only stdout reaches the failure message.
        LoaderStartInfo.RedirectStandardOutput = True
        ' StartInfo must be assigned before Start, because Start reads the file name and switches
        ' from it.
        LoaderProcess.StartInfo = LoaderStartInfo
        ' Without the shell, the executable is looked up by the normal process-creation search. If
        ' it cannot be started, Start throws. The BackgroundWorker then passes the exception to
        ' its completion event, the rest of this method is skipped, and CodList keeps this run's
        ' names until the next run clears it.
        LoaderProcess.Start()
        ' The message below waits for the loader's answer and its exit code.
        Dim LoaderOutput As String = LoaderProcess.StandardOutput.ReadToEnd()
        ' Reading all output before waiting matters. If the loader filled the output pipe while
        ' this thread was already blocked in WaitForExit, neither side would proceed.
        LoaderProcess.WaitForExit()
        ' ExitCode is copied before Close, because Close releases the process handle and ExitCode
        ' can no longer be read after that.
        Dim LoaderExitCode As Integer = LoaderProcess.ExitCode
        LoaderProcess.Close()

        ' The empty-list case is tested first, so when nothing was queued the loader's exit code
        ' and output are ignored even though it was started. For example, exit code 1 with an
        ' empty CodList still shows the already-shrunk message.
        If My.Settings.CodList = "" Then
            ' Each Invoke waits for its delegate. A MsgBox shown this way holds the worker until
            ' the user closes it, so the final clearing of CodList happens only after the box is
            ' dismissed.
            Invoke(Sub() ToolStripStatusLabel1.Text = "No .COD file(s) to remove... Your OS has already been shrunk!")
            Invoke(Sub() MsgBox("No .COD file(s) to remove... Your OS has already been shrunk!"))
        ElseIf LoaderExitCode <> 0 Then
            ' This branch is reached only when CodList is not empty and the loader returned a
            ' non-zero exit code.
            Invoke(Sub() ToolStripStatusLabel1.Text = ".COD file(s) were NOT removed.")
            ' LoaderOutput is everything the loader wrote to standard output, added to the message
            ' as it is.
            Invoke(Sub() MsgBox(".COD file(s) were NOT removed: " & LoaderOutput))
        Else
            ' Success here means the list was not empty and the loader exited with code 0. Nothing
            ' else from the output is checked.
            Invoke(Sub() ToolStripStatusLabel1.Text = ".COD file(s) were successfully removed.")
            Invoke(Sub() MsgBox(".COD file(s) were successfully removed."))
        End If

        ' Cleared again after the erase so the names from this run are not left in the stored
        ' settings for later runs.
        My.Settings.CodList = ""

    End Sub

End Class
