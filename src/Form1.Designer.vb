Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AIM = New System.Windows.Forms.CheckBox()
        Me.ATTHotSpot = New System.Windows.Forms.CheckBox()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccessOptions = New System.Windows.Forms.CheckBox()
        Me.AddBar = New System.Windows.Forms.Button()
        Me.AddCODsToList = New System.Windows.Forms.CheckBox()
        Me.AddHybridFileWorker = New System.ComponentModel.BackgroundWorker()
        Me.Advanced = New System.Windows.Forms.GroupBox()
        Me.Afrikaans = New System.Windows.Forms.CheckBox()
        Me.After = New System.Windows.Forms.Label()
        Me.AfterCAJGroupBox = New System.Windows.Forms.GroupBox()
        Me.AfterFiles = New System.Windows.Forms.TextBox()
        Me.AlwaysOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Alx2Jadbox = New System.Windows.Forms.ListBox()
        Me.Amazon = New System.Windows.Forms.CheckBox()
        Me.AppCenter = New System.Windows.Forms.CheckBox()
        Me.AppGroupBox = New System.Windows.Forms.GroupBox()
        Me.AppManager = New System.Windows.Forms.ComboBox()
        Me.AppMgr = New System.Windows.Forms.TextBox()
        Me.AppMgrBox = New System.Windows.Forms.GroupBox()
        Me.AppMgrtitle = New System.Windows.Forms.TextBox()
        Me.AppName = New System.Windows.Forms.Label()
        Me.AppText = New System.Windows.Forms.TextBox()
        Me.AppWorld = New System.Windows.Forms.CheckBox()
        Me.Arabic = New System.Windows.Forms.CheckBox()
        Me.ArabicFont = New System.Windows.Forms.CheckBox()
        Me.Arial = New System.Windows.Forms.CheckBox()
        Me.AutoAddBAR = New System.Windows.Forms.CheckBox()
        Me.AutoTweetLink = New System.Windows.Forms.CheckBox()
        Me.AutoTweetToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Autocopy = New System.Windows.Forms.CheckBox()
        Me.BBBox1 = New System.Windows.Forms.GroupBox()
        Me.BBDM = New System.Windows.Forms.Button()
        Me.BBHybridsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BBM = New System.Windows.Forms.CheckBox()
        Me.BBMCP = New System.Windows.Forms.Button()
        Me.BBMMusic = New System.Windows.Forms.CheckBox()
        Me.BBProtect = New System.Windows.Forms.CheckBox()
        Me.BBRadio = New System.Windows.Forms.CheckBox()
        Me.BBSAK = New System.Windows.Forms.Button()
        Me.BBTweaks = New System.Windows.Forms.CheckBox()
        Me.BTBox = New System.Windows.Forms.GroupBox()
        Me.BaHBreakdown = New System.Windows.Forms.GroupBox()
        Me.BaHHelp = New System.Windows.Forms.LinkLabel()
        Me.BaHInstallList = New System.Windows.Forms.ListBox()
        Me.BaHProgressBar = New System.Windows.Forms.ProgressBar()
        Me.BaHTab = New System.Windows.Forms.TabPage()
        Me.BaHWorker = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Backgrounds = New System.Windows.Forms.CheckBox()
        Me.Backup = New System.Windows.Forms.CheckBox()
        Me.BarDownloadProgress = New System.Windows.Forms.ProgressBar()
        Me.BarFolder = New System.Windows.Forms.TextBox()
        Me.BarFolderBox = New System.Windows.Forms.GroupBox()
        Me.Basque = New System.Windows.Forms.CheckBox()
        Me.Before = New System.Windows.Forms.Label()
        Me.BeforeFiles = New System.Windows.Forms.TextBox()
        Me.Bejeweled = New System.Windows.Forms.CheckBox()
        Me.BerryAddictedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BerryReview = New System.Windows.Forms.CheckBox()
        Me.BlackBerryOSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackPinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackWhiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlockBreaker = New System.Windows.Forms.CheckBox()
        Me.Bluetooth = New System.Windows.Forms.ComboBox()
        Me.BluetoothText = New System.Windows.Forms.TextBox()
        Me.BluetoothTitle = New System.Windows.Forms.TextBox()
        Me.Brickbreaker = New System.Windows.Forms.CheckBox()
        Me.Browse = New System.Windows.Forms.Button()
        Me.Browse1 = New System.Windows.Forms.Button()
        Me.BrowseForBAR = New System.Windows.Forms.Button()
        Me.Browser = New System.Windows.Forms.ComboBox()
        Me.BrowserBox = New System.Windows.Forms.GroupBox()
        Me.BrowserTxt = New System.Windows.Forms.TextBox()
        Me.BuildAHybridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuildHybrid = New System.Windows.Forms.Button()
        Me.CAJHelp = New System.Windows.Forms.LinkLabel()
        Me.CODFilesBox = New System.Windows.Forms.GroupBox()
        Me.CODFilesGBox = New System.Windows.Forms.GroupBox()
        Me.CaJBrowse = New System.Windows.Forms.Button()
        Me.CaJSaveTo = New System.Windows.Forms.Label()
        Me.CaJTab = New System.Windows.Forms.TabPage()
        Me.CaJVersion = New System.Windows.Forms.Label()
        Me.CamBox = New System.Windows.Forms.GroupBox()
        Me.Camera = New System.Windows.Forms.ComboBox()
        Me.CameraText = New System.Windows.Forms.TextBox()
        Me.Catalan = New System.Windows.Forms.CheckBox()
        Me.ChangeLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChatBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckAllBarsApks = New System.Windows.Forms.LinkLabel()
        Me.CheckAtStartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckForUpdates = New System.ComponentModel.BackgroundWorker()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Chinese = New System.Windows.Forms.CheckBox()
        Me.ChineseDictionary = New System.Windows.Forms.CheckBox()
        Me.CityID = New System.Windows.Forms.CheckBox()
        Me.Clear = New System.Windows.Forms.Button()
        Me.ClearAll = New System.Windows.Forms.Button()
        Me.ClearBars = New System.Windows.Forms.Button()
        Me.ClearEventLog = New System.Windows.Forms.Button()
        Me.ClearGroupBox = New System.Windows.Forms.GroupBox()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBox8330 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8520 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8900 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9000 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9500 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9520 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9530 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9550 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9630 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9700 = New System.Windows.Forms.ComboBox()
        Me.ConnectPhone = New System.Windows.Forms.Button()
        Me.Convert2Alx = New System.Windows.Forms.CheckBox()
        Me.Courier = New System.Windows.Forms.CheckBox()
        Me.CrackBerryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Crackberry = New System.Windows.Forms.CheckBox()
        Me.Create = New System.Windows.Forms.Button()
        Me.CreateAJADToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateShortcut = New System.Windows.Forms.Button()
        Me.CreateSuccessful = New System.Windows.Forms.CheckBox()
        Me.Croatian = New System.Windows.Forms.CheckBox()
        Me.CustomGroupBox = New System.Windows.Forms.GroupBox()
        Me.CustomShrink = New System.Windows.Forms.Button()
        Me.CustomShrinkBox = New System.Windows.Forms.RichTextBox()
        Me.CustomShrinkOK = New System.Windows.Forms.Button()
        Me.CustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomURL = New System.Windows.Forms.TextBox()
        Me.Czech = New System.Windows.Forms.CheckBox()
        Me.DORNEZALogoButton = New System.Windows.Forms.PictureBox()
        Me.Danish = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DefFontsBox = New System.Windows.Forms.GroupBox()
        Me.DefaultDMTree = New System.Windows.Forms.CheckBox()
        Me.DefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultsBox = New System.Windows.Forms.GroupBox()
        Me.DeleteVendor = New System.Windows.Forms.Button()
        Me.DescBox = New System.Windows.Forms.CheckBox()
        Me.DescText = New System.Windows.Forms.Label()
        Me.Description = New System.Windows.Forms.TextBox()
        Me.DeviceAnalyzer = New System.Windows.Forms.CheckBox()
        Me.DeviceComboBox = New System.Windows.Forms.ComboBox()
        Me.DevicePass = New System.Windows.Forms.MaskedTextBox()
        Me.DevicePass2 = New System.Windows.Forms.MaskedTextBox()
        Me.DeviceText = New System.Windows.Forms.TextBox()
        Me.DeviceUnlocksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayEventLog = New System.Windows.Forms.CheckBox()
        Me.DoDCerts = New System.Windows.Forms.CheckBox()
        Me.Donation = New System.Windows.Forms.PictureBox()
        Me.DownloadOTA = New System.Windows.Forms.Button()
        Me.DownloadsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DragCOD = New System.Windows.Forms.Label()
        Me.DragDropBar = New System.Windows.Forms.Label()
        Me.Driphter_Com = New System.Windows.Forms.CheckBox()
        Me.Dutch = New System.Windows.Forms.CheckBox()
        Me.Emoji = New System.Windows.Forms.CheckBox()
        Me.EngGroupBox = New System.Windows.Forms.GroupBox()
        Me.European = New System.Windows.Forms.CheckBox()
        Me.EventLogBox = New System.Windows.Forms.GroupBox()
        Me.Facebook = New System.Windows.Forms.CheckBox()
        Me.FactoryReset = New System.Windows.Forms.Button()
        Me.Feeds = New System.Windows.Forms.CheckBox()
        Me.Fetion = New System.Windows.Forms.CheckBox()
        Me.FileBox = New System.Windows.Forms.ListBox()
        Me.FileCount = New System.Windows.Forms.Label()
        Me.FileName = New System.Windows.Forms.Label()
        Me.FileNameClear = New System.Windows.Forms.CheckBox()
        Me.FilePathBox = New System.Windows.Forms.ListBox()
        Me.FileSystemBox = New System.Windows.Forms.GroupBox()
        Me.FileText = New System.Windows.Forms.TextBox()
        Me.FileType = New System.Windows.Forms.ComboBox()
        Me.FilesBox = New System.Windows.Forms.CheckBox()
        Me.FilesGroupBox = New System.Windows.Forms.GroupBox()
        Me.Financial = New System.Windows.Forms.CheckBox()
        Me.FindLatestHybrid = New System.Windows.Forms.Button()
        Me.FindLatestOS = New System.Windows.Forms.Button()
        Me.Flickr = New System.Windows.Forms.CheckBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.FontText = New System.Windows.Forms.TextBox()
        Me.Fonts = New System.Windows.Forms.ComboBox()
        Me.FontsBox = New System.Windows.Forms.GroupBox()
        Me.ForegroundTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumTopicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.French = New System.Windows.Forms.CheckBox()
        Me.G3eWalk = New System.Windows.Forms.CheckBox()
        Me.GPS = New System.Windows.Forms.ComboBox()
        Me.GPSBox = New System.Windows.Forms.GroupBox()
        Me.GPSText = New System.Windows.Forms.TextBox()
        Me.Galician = New System.Windows.Forms.CheckBox()
        Me.GamesGroupBox = New System.Windows.Forms.GroupBox()
        Me.Georgia = New System.Windows.Forms.CheckBox()
        Me.German = New System.Windows.Forms.CheckBox()
        Me.GlobalFont = New System.Windows.Forms.CheckBox()
        Me.Gmail = New System.Windows.Forms.CheckBox()
        Me.GoToWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Google = New System.Windows.Forms.CheckBox()
        Me.Greek = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Hebrew = New System.Windows.Forms.CheckBox()
        Me.HelpCenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpFiles = New System.Windows.Forms.CheckBox()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideInfoBox = New System.Windows.Forms.LinkLabel()
        Me.HideSystemApps = New System.Windows.Forms.CheckBox()
        Me.Hindi = New System.Windows.Forms.CheckBox()
        Me.HomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hungarian = New System.Windows.Forms.CheckBox()
        Me.ICQ = New System.Windows.Forms.CheckBox()
        Me.IMGroupBox = New System.Windows.Forms.GroupBox()
        Me.ITPolicyViewer = New System.Windows.Forms.CheckBox()
        Me.IaHConnect = New System.Windows.Forms.Button()
        Me.IaHHelp = New System.Windows.Forms.LinkLabel()
        Me.IaHInstallList = New System.Windows.Forms.ListBox()
        Me.IaHPhoneInfoBox = New System.Windows.Forms.GroupBox()
        Me.IaHTab = New System.Windows.Forms.TabPage()
        Me.Indic = New System.Windows.Forms.CheckBox()
        Me.Indonesian = New System.Windows.Forms.CheckBox()
        Me.InstallAHybridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstallBuiltHybrid = New System.Windows.Forms.Button()
        Me.InstallCOD = New System.Windows.Forms.Button()
        Me.InstallCODonDrag = New System.Windows.Forms.CheckBox()
        Me.InstallFileOnDrag = New System.Windows.Forms.CheckBox()
        Me.InstallIt = New System.Windows.Forms.CheckBox()
        Me.InstallTheHybrid = New System.Windows.Forms.Button()
        Me.InstallToPB = New System.Windows.Forms.Button()
        Me.InstallToPBWorker = New System.ComponentModel.BackgroundWorker()
        Me.Italian = New System.Windows.Forms.CheckBox()
        Me.Japanese = New System.Windows.Forms.CheckBox()
        Me.JapaneseFont = New System.Windows.Forms.CheckBox()
        Me.JavaBox = New System.Windows.Forms.CheckBox()
        Me.JavaLoaderBox = New System.Windows.Forms.ListBox()
        Me.JavaLoaderProgress = New System.Windows.Forms.ProgressBar()
        Me.JavaSize = New System.Windows.Forms.TextBox()
        Me.JavaSizeShrunk = New System.Windows.Forms.TextBox()
        Me.Keyboard = New System.Windows.Forms.ComboBox()
        Me.KeyboardBox = New System.Windows.Forms.GroupBox()
        Me.KeyboardText = New System.Windows.Forms.TextBox()
        Me.KeyboardTitle = New System.Windows.Forms.TextBox()
        Me.Klondike = New System.Windows.Forms.CheckBox()
        Me.Korean = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LangGroupBox = New System.Windows.Forms.GroupBox()
        Me.LatestTweetsBox = New System.Windows.Forms.GroupBox()
        Me.Latin = New System.Windows.Forms.CheckBox()
        Me.LaunchAppsBox = New System.Windows.Forms.GroupBox()
        Me.LaunchBarAfterInstall = New System.Windows.Forms.CheckBox()
        Me.LaunchBarPackager = New System.Windows.Forms.Button()
        Me.LaunchLoaderAfterShrinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LaunchLoaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LaunchOnPB = New System.Windows.Forms.Button()
        Me.LaunchPBDrive = New System.Windows.Forms.Button()
        Me.Legal = New System.Windows.Forms.CheckBox()
        Me.ListPBApps = New System.Windows.Forms.Button()
        Me.LiveShrink = New System.Windows.Forms.Button()
        Me.LiveShrinkInfo = New System.Windows.Forms.Button()
        Me.LiveShrinkWorker = New System.ComponentModel.BackgroundWorker()
        Me.LoadAllSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadShrink = New System.Windows.Forms.Button()
        Me.Loader = New System.Windows.Forms.Button()
        Me.Loader1 = New System.Windows.Forms.Button()
        Me.LunarCalendar = New System.Windows.Forms.CheckBox()
        Me.MSN = New System.Windows.Forms.CheckBox()
        Me.Maps = New System.Windows.Forms.CheckBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.Media = New System.Windows.Forms.ComboBox()
        Me.MediaBox = New System.Windows.Forms.GroupBox()
        Me.MediaTxt = New System.Windows.Forms.TextBox()
        Me.Medical = New System.Windows.Forms.CheckBox()
        Me.MemoPad = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Misc = New System.Windows.Forms.CheckBox()
        Me.MobileBackup = New System.Windows.Forms.CheckBox()
        Me.MobileConf = New System.Windows.Forms.CheckBox()
        Me.MobileMarket = New System.Windows.Forms.CheckBox()
        Me.MobileReader = New System.Windows.Forms.CheckBox()
        Me.Monoply = New System.Windows.Forms.CheckBox()
        Me.Monotype = New System.Windows.Forms.CheckBox()
        Me.MoveToDir = New System.Windows.Forms.CheckBox()
        Me.Movitalk = New System.Windows.Forms.CheckBox()
        Me.Music = New System.Windows.Forms.CheckBox()
        Me.MusicCN = New System.Windows.Forms.CheckBox()
        Me.MyFaves = New System.Windows.Forms.CheckBox()
        Me.MySpace = New System.Windows.Forms.CheckBox()
        Me.NameBox = New System.Windows.Forms.CheckBox()
        Me.News = New System.Windows.Forms.CheckBox()
        Me.Norwegian = New System.Windows.Forms.CheckBox()
        Me.OSFolder = New System.Windows.Forms.TextBox()
        Me.OSFolderBox = New System.Windows.Forms.ComboBox()
        Me.OTABrowse = New System.Windows.Forms.Button()
        Me.OTADesc = New System.Windows.Forms.RichTextBox()
        Me.OTADescTitle = New System.Windows.Forms.TextBox()
        Me.OTADevice = New System.Windows.Forms.TextBox()
        Me.OTADownloader = New System.Windows.Forms.TabPage()
        Me.OTADownloaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OTAFiles = New System.Windows.Forms.ListBox()
        Me.OTAHelp = New System.Windows.Forms.LinkLabel()
        Me.OTAInfoBox = New System.Windows.Forms.GroupBox()
        Me.OTALink = New System.Windows.Forms.TextBox()
        Me.OTAName = New System.Windows.Forms.TextBox()
        Me.OTANameTitle = New System.Windows.Forms.TextBox()
        Me.OTAOS = New System.Windows.Forms.TextBox()
        Me.OTAProgressBar = New System.Windows.Forms.ProgressBar()
        Me.OTASave = New System.Windows.Forms.TextBox()
        Me.OTAUpgrade = New System.Windows.Forms.CheckBox()
        Me.OTAVendor = New System.Windows.Forms.TextBox()
        Me.OTAVendorTitle = New System.Windows.Forms.TextBox()
        Me.OTAVersion = New System.Windows.Forms.TextBox()
        Me.OTAVersionTitle = New System.Windows.Forms.TextBox()
        Me.OTAWorker = New System.ComponentModel.BackgroundWorker()
        Me.OTTBluetooth = New System.Windows.Forms.CheckBox()
        Me.OTTCamera = New System.Windows.Forms.CheckBox()
        Me.OTTVideoCamera = New System.Windows.Forms.CheckBox()
        Me.OfflineMode = New System.Windows.Forms.CheckBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenOTAFolder = New System.Windows.Forms.CheckBox()
        Me.OpenSourceBB = New System.Windows.Forms.CheckBox()
        Me.OptionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.OtherBox = New System.Windows.Forms.GroupBox()
        Me.OtherHelp = New System.Windows.Forms.LinkLabel()
        Me.OtherTab = New System.Windows.Forms.TabPage()
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherUser = New System.Windows.Forms.TextBox()
        Me.PBBox = New System.Windows.Forms.CheckedListBox()
        Me.PBDeviceInfo = New System.Windows.Forms.Button()
        Me.PBDeviceInfoBox = New System.Windows.Forms.RichTextBox()
        Me.PBFileBox = New System.Windows.Forms.ListBox()
        Me.PBIPHelp = New System.Windows.Forms.LinkLabel()
        Me.PDFToGo = New System.Windows.Forms.CheckBox()
        Me.PIMClient = New System.Windows.Forms.CheckBox()
        Me.PIN = New System.Windows.Forms.TextBox()
        Me.PIN2 = New System.Windows.Forms.TextBox()
        Me.PLBox = New System.Windows.Forms.GroupBox()
        Me.PLauncher = New System.Windows.Forms.ComboBox()
        Me.PassApps = New System.Windows.Forms.CheckBox()
        Me.PassBox = New System.Windows.Forms.TextBox()
        Me.PassBox2 = New System.Windows.Forms.TextBox()
        Me.Peggle = New System.Windows.Forms.CheckBox()
        Me.PhoneHelp = New System.Windows.Forms.LinkLabel()
        Me.PhoneInfoBox = New System.Windows.Forms.GroupBox()
        Me.PhoneToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Plans = New System.Windows.Forms.CheckBox()
        Me.PlayBookHelp = New System.Windows.Forms.LinkLabel()
        Me.PlayBookIP = New System.Windows.Forms.TextBox()
        Me.PlayBookPassword = New System.Windows.Forms.MaskedTextBox()
        Me.PlayBookProgressBar = New System.Windows.Forms.ProgressBar()
        Me.PlayBookTab = New System.Windows.Forms.TabPage()
        Me.PlayBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayBookWarning = New System.Windows.Forms.TextBox()
        Me.Plazmic = New System.Windows.Forms.ComboBox()
        Me.PlazmicBox = New System.Windows.Forms.GroupBox()
        Me.PlazmicText = New System.Windows.Forms.TextBox()
        Me.Podcasts = New System.Windows.Forms.CheckBox()
        Me.Polish = New System.Windows.Forms.CheckBox()
        Me.Portuguese = New System.Windows.Forms.CheckBox()
        Me.ProcessLauncher = New System.Windows.Forms.TextBox()
        Me.PullTweetWorker = New System.ComponentModel.BackgroundWorker()
        Me.Putitback = New System.Windows.Forms.Button()
        Me.Radio = New System.Windows.Forms.TextBox()
        Me.RadioSwapBox = New System.Windows.Forms.GroupBox()
        Me.ReadCount = New System.Windows.Forms.Label()
        Me.ReadEventLog = New System.Windows.Forms.Button()
        Me.ReadFiles = New System.Windows.Forms.Button()
        Me.ReadLogWorker = New System.ComponentModel.BackgroundWorker()
        Me.RecoverMemoryAmount = New System.Windows.Forms.NumericUpDown()
        Me.RecoveryMem = New System.Windows.Forms.Button()
        Me.RefreshFolders = New System.Windows.Forms.Button()
        Me.RememberPlayBookPass = New System.Windows.Forms.CheckBox()
        Me.RemoteBarLink = New System.Windows.Forms.TextBox()
        Me.RemoteBarStatus = New System.Windows.Forms.Label()
        Me.RemoveAllApps = New System.Windows.Forms.CheckBox()
        Me.RemoveCOD = New System.Windows.Forms.Button()
        Me.RemoveDocsToGo = New System.Windows.Forms.CheckBox()
        Me.RemoveFilesWorker = New System.ComponentModel.BackgroundWorker()
        Me.RemoveFonts = New System.Windows.Forms.CheckBox()
        Me.RemoveGames = New System.Windows.Forms.CheckBox()
        Me.RemoveIM = New System.Windows.Forms.CheckBox()
        Me.RemoveLangs = New System.Windows.Forms.CheckBox()
        Me.RemoveMedia = New System.Windows.Forms.CheckBox()
        Me.ReportABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreApps = New System.Windows.Forms.Button()
        Me.RestoreAppsWorker = New System.ComponentModel.BackgroundWorker()
        Me.RestoreJava = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Ringtones = New System.Windows.Forms.CheckBox()
        Me.Romanian = New System.Windows.Forms.CheckBox()
        Me.Russian = New System.Windows.Forms.CheckBox()
        Me.SMime = New System.Windows.Forms.CheckBox()
        Me.Save2Shrink = New System.Windows.Forms.CheckBox()
        Me.SaveAllCods = New System.Windows.Forms.Button()
        Me.SaveAllSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAllWorker = New System.ComponentModel.BackgroundWorker()
        Me.SaveAppRead = New System.Windows.Forms.Button()
        Me.SaveApps = New System.Windows.Forms.Button()
        Me.SaveAppsWorker = New System.ComponentModel.BackgroundWorker()
        Me.SaveCOD = New System.Windows.Forms.Button()
        Me.SaveEventLog = New System.Windows.Forms.Button()
        Me.SaveFilesWorker = New System.ComponentModel.BackgroundWorker()
        Me.SaveLogWorker = New System.ComponentModel.BackgroundWorker()
        Me.SavePBDeviceInfo = New System.Windows.Forms.Button()
        Me.SavePlayBookIP = New System.Windows.Forms.CheckBox()
        Me.SaveRead = New System.Windows.Forms.Button()
        Me.SaveReadWorker = New System.ComponentModel.BackgroundWorker()
        Me.SaveSettingsOnShrinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveShrink = New System.Windows.Forms.Button()
        Me.SaveTo = New System.Windows.Forms.TextBox()
        Me.SaveToGroupBox = New System.Windows.Forms.GroupBox()
        Me.Screenshot = New System.Windows.Forms.Button()
        Me.SelectAll = New System.Windows.Forms.Button()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectBox = New System.Windows.Forms.GroupBox()
        Me.SelectNone = New System.Windows.Forms.Button()
        Me.SelectNoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectOSText = New System.Windows.Forms.TextBox()
        Me.SettingsBox = New System.Windows.Forms.GroupBox()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupWiz = New System.Windows.Forms.CheckBox()
        Me.SheetToGo = New System.Windows.Forms.CheckBox()
        Me.Shortener = New System.Windows.Forms.ComboBox()
        Me.ShowAdvancedShrinkOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowTweets = New System.Windows.Forms.Button()
        Me.Shrink = New System.Windows.Forms.Button()
        Me.ShrinkAOSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShrinkAOSToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShrinkEventLog = New System.Windows.Forms.CheckBox()
        Me.ShrinkHelp = New System.Windows.Forms.LinkLabel()
        Me.ShrinkInfoBox = New System.Windows.Forms.GroupBox()
        Me.ShrinkLink = New System.Windows.Forms.Button()
        Me.ShrinkMyOSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShrinkOSWorker = New System.ComponentModel.BackgroundWorker()
        Me.ShrinkProgressBar = New System.Windows.Forms.ProgressBar()
        Me.ShrinkTab = New System.Windows.Forms.TabPage()
        Me.ShrinkTotal = New System.Windows.Forms.TextBox()
        Me.ShrunkUrl = New System.Windows.Forms.TextBox()
        Me.SignUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SizeBox = New System.Windows.Forms.ListBox()
        Me.SkinsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Slacker = New System.Windows.Forms.CheckBox()
        Me.SlideshowsToGo = New System.Windows.Forms.CheckBox()
        Me.Spanish = New System.Windows.Forms.CheckBox()
        Me.StartBaH = New System.Windows.Forms.Button()
        Me.StartCAJ = New System.Windows.Forms.Button()
        Me.StartIaH = New System.Windows.Forms.Button()
        Me.StartOTA = New System.Windows.Forms.Button()
        Me.StartOther = New System.Windows.Forms.Button()
        Me.StartPlayBook = New System.Windows.Forms.Button()
        Me.StartShrink = New System.Windows.Forms.Button()
        Me.StartTab = New System.Windows.Forms.TabPage()
        Me.StartTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartTools = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Stock = New System.Windows.Forms.CheckBox()
        Me.StoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sudoku = New System.Windows.Forms.CheckBox()
        Me.SuretypeT12 = New System.Windows.Forms.CheckBox()
        Me.Swap = New System.Windows.Forms.Button()
        Me.SwapList = New System.Windows.Forms.Button()
        Me.SwapWorker = New System.ComponentModel.BackgroundWorker()
        Me.Swedish = New System.Windows.Forms.CheckBox()
        Me.SyncTime = New System.Windows.Forms.Button()
        Me.TMONameID = New System.Windows.Forms.CheckBox()
        Me.TTY = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tahoma = New System.Windows.Forms.CheckBox()
        Me.Tasks = New System.Windows.Forms.CheckBox()
        Me.TeleNav = New System.Windows.Forms.CheckBox()
        Me.Tetris = New System.Windows.Forms.CheckBox()
        Me.Texas = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Thai = New System.Windows.Forms.CheckBox()
        Me.ThaiFont = New System.Windows.Forms.CheckBox()
        Me.TheMobiZoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TheSims = New System.Windows.Forms.CheckBox()
        Me.Themes = New System.Windows.Forms.CheckBox()
        Me.ThirdPartyAppsBox = New System.Windows.Forms.GroupBox()
        Me.Times = New System.Windows.Forms.CheckBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolsTab = New System.Windows.Forms.TabPage()
        Me.Trebuchet = New System.Windows.Forms.CheckBox()
        Me.Turkish = New System.Windows.Forms.CheckBox()
        Me.TweetBox = New System.Windows.Forms.RichTextBox()
        Me.TweetLink = New System.Windows.Forms.Button()
        Me.TweetOTA = New System.Windows.Forms.CheckBox()
        Me.TweetShrink = New System.Windows.Forms.Button()
        Me.Twitter = New System.Windows.Forms.CheckBox()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UKEnglish = New System.Windows.Forms.CheckBox()
        Me.URL2OTAGroupBox = New System.Windows.Forms.GroupBox()
        Me.URLShortenBox = New System.Windows.Forms.GroupBox()
        Me.URLShortenWorker = New System.ComponentModel.BackgroundWorker()
        Me.UninstallFromPB = New System.Windows.Forms.Button()
        Me.UploadIt = New System.Windows.Forms.CheckBox()
        Me.UrlShrinkText = New System.Windows.Forms.TextBox()
        Me.UserPIN = New System.Windows.Forms.TextBox()
        Me.UserPin2 = New System.Windows.Forms.TextBox()
        Me.VAD = New System.Windows.Forms.CheckBox()
        Me.VIPOnly = New System.Windows.Forms.TextBox()
        Me.VNR = New System.Windows.Forms.CheckBox()
        Me.VVM = New System.Windows.Forms.CheckBox()
        Me.VZNav = New System.Windows.Forms.CheckBox()
        Me.VZWNameID = New System.Windows.Forms.CheckBox()
        Me.VZWPTT = New System.Windows.Forms.CheckBox()
        Me.Vcast = New System.Windows.Forms.CheckBox()
        Me.VcastMusic = New System.Windows.Forms.CheckBox()
        Me.Vendor = New System.Windows.Forms.Label()
        Me.VendorBox = New System.Windows.Forms.CheckBox()
        Me.VendorText = New System.Windows.Forms.TextBox()
        Me.Verdana = New System.Windows.Forms.CheckBox()
        Me.Version = New System.Windows.Forms.Label()
        Me.VersionBox = New System.Windows.Forms.CheckBox()
        Me.VersionText = New System.Windows.Forms.TextBox()
        Me.VidBox = New System.Windows.Forms.GroupBox()
        Me.VideoCamera = New System.Windows.Forms.ComboBox()
        Me.VideoRecorderText = New System.Windows.Forms.TextBox()
        Me.Videos = New System.Windows.Forms.CheckBox()
        Me.Vietnamese = New System.Windows.Forms.CheckBox()
        Me.Vodafone = New System.Windows.Forms.CheckBox()
        Me.Voice = New System.Windows.Forms.TextBox()
        Me.WWYLTD = New System.Windows.Forms.GroupBox()
        Me.WelsaZaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WelsaZaVIPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Wikitude = New System.Windows.Forms.CheckBox()
        Me.WipeDevice = New System.Windows.Forms.Button()
        Me.WordMole = New System.Windows.Forms.CheckBox()
        Me.WordToGo = New System.Windows.Forms.CheckBox()
        Me.Yahoo = New System.Windows.Forms.CheckBox()
        Me.YouTube = New System.Windows.Forms.CheckBox()
        Me.ZipIt = New System.Windows.Forms.CheckBox()
        Me.bbhplustwitter = New System.Windows.Forms.CheckBox()
        Me.eScreen = New System.Windows.Forms.CheckBox()
        Me.mattyg = New System.Windows.Forms.CheckBox()
        Me.n4_bb = New System.Windows.Forms.CheckBox()
        Me.oblevio = New System.Windows.Forms.CheckBox()
        Me.sellevik = New System.Windows.Forms.CheckBox()
        Me.theiexplorers = New System.Windows.Forms.CheckBox()
        Me.txtResults = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.StartTab.SuspendLayout()
        Me.WWYLTD.SuspendLayout()
        Me.ShrinkTab.SuspendLayout()
        Me.CustomGroupBox.SuspendLayout()
        Me.DefaultsBox.SuspendLayout()
        Me.BBBox1.SuspendLayout()
        Me.SelectBox.SuspendLayout()
        Me.SettingsBox.SuspendLayout()
        Me.DefFontsBox.SuspendLayout()
        Me.Advanced.SuspendLayout()
        Me.EngGroupBox.SuspendLayout()
        Me.AppGroupBox.SuspendLayout()
        Me.IMGroupBox.SuspendLayout()
        Me.LangGroupBox.SuspendLayout()
        Me.GamesGroupBox.SuspendLayout()
        Me.ShrinkInfoBox.SuspendLayout()
        Me.CaJTab.SuspendLayout()
        Me.CODFilesGBox.SuspendLayout()
        Me.ClearGroupBox.SuspendLayout()
        Me.OptionsGroupBox.SuspendLayout()
        Me.AfterCAJGroupBox.SuspendLayout()
        Me.OTADownloader.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SaveToGroupBox.SuspendLayout()
        Me.URL2OTAGroupBox.SuspendLayout()
        Me.OTAInfoBox.SuspendLayout()
        Me.BaHTab.SuspendLayout()
        Me.RadioSwapBox.SuspendLayout()
        Me.BaHBreakdown.SuspendLayout()
        Me.MediaBox.SuspendLayout()
        Me.BrowserBox.SuspendLayout()
        Me.PlazmicBox.SuspendLayout()
        Me.PLBox.SuspendLayout()
        Me.KeyboardBox.SuspendLayout()
        Me.FontsBox.SuspendLayout()
        Me.AppMgrBox.SuspendLayout()
        Me.GPSBox.SuspendLayout()
        Me.VidBox.SuspendLayout()
        Me.CamBox.SuspendLayout()
        Me.BTBox.SuspendLayout()
        Me.IaHTab.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.IaHPhoneInfoBox.SuspendLayout()
        Me.ToolsTab.SuspendLayout()
        Me.ThirdPartyAppsBox.SuspendLayout()
        Me.OtherBox.SuspendLayout()
        Me.PhoneInfoBox.SuspendLayout()
        Me.CODFilesBox.SuspendLayout()
        Me.FileSystemBox.SuspendLayout()
        Me.EventLogBox.SuspendLayout()
        Me.PlayBookTab.SuspendLayout()
        Me.FilesGroupBox.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.BarFolderBox.SuspendLayout()
        Me.OtherTab.SuspendLayout()
        Me.LaunchAppsBox.SuspendLayout()
        Me.LatestTweetsBox.SuspendLayout()
        Me.URLShortenBox.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.Donation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DORNEZALogoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecoverMemoryAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.InitializeComponentPart1()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShrinkAOSToolStripMenuItem1, Me.SettingsToolStripMenuItem, Me.WelsaZaToolStripMenuItem, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(834, 24)
        Me.MenuStrip1.TabIndex = 191
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ShrinkAOSToolStripMenuItem1
        '
        Me.ShrinkAOSToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllToolStripMenuItem, Me.SelectNoneToolStripMenuItem, Me.ShrinkMyOSToolStripMenuItem, Me.LaunchLoaderToolStripMenuItem, Me.ToolStripSeparator1, Me.ShowAdvancedShrinkOptionsToolStripMenuItem, Me.AutoTweetToolStripMenuItem1, Me.LaunchLoaderAfterShrinkToolStripMenuItem, Me.SaveSettingsOnShrinkToolStripMenuItem})
        Me.ShrinkAOSToolStripMenuItem1.Name = "ShrinkAOSToolStripMenuItem1"
        Me.ShrinkAOSToolStripMenuItem1.Size = New System.Drawing.Size(89, 20)
        Me.ShrinkAOSToolStripMenuItem1.Text = "Shrink-A-OS"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'SelectNoneToolStripMenuItem
        '
        Me.SelectNoneToolStripMenuItem.Name = "SelectNoneToolStripMenuItem"
        Me.SelectNoneToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.SelectNoneToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SelectNoneToolStripMenuItem.Text = "Select None"
        '
        'ShrinkMyOSToolStripMenuItem
        '
        Me.ShrinkMyOSToolStripMenuItem.Name = "ShrinkMyOSToolStripMenuItem"
        Me.ShrinkMyOSToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ShrinkMyOSToolStripMenuItem.Text = "Shrink My OS!"
        '
        'LaunchLoaderToolStripMenuItem
        '
        Me.LaunchLoaderToolStripMenuItem.Name = "LaunchLoaderToolStripMenuItem"
        Me.LaunchLoaderToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LaunchLoaderToolStripMenuItem.Text = "Launch Loader"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(247, 6)
        '
        'ShowAdvancedShrinkOptionsToolStripMenuItem
        '
        Me.ShowAdvancedShrinkOptionsToolStripMenuItem.Name = "ShowAdvancedShrinkOptionsToolStripMenuItem"
        Me.ShowAdvancedShrinkOptionsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ShowAdvancedShrinkOptionsToolStripMenuItem.Text = "Show Advanced Shrink Options"
        '
        'AutoTweetToolStripMenuItem1
        '
        Me.AutoTweetToolStripMenuItem1.Name = "AutoTweetToolStripMenuItem1"
        Me.AutoTweetToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.AutoTweetToolStripMenuItem1.Text = "Auto Tweet"
        '
        'LaunchLoaderAfterShrinkToolStripMenuItem
        '
        Me.LaunchLoaderAfterShrinkToolStripMenuItem.Name = "LaunchLoaderAfterShrinkToolStripMenuItem"
        Me.LaunchLoaderAfterShrinkToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LaunchLoaderAfterShrinkToolStripMenuItem.Text = "Launch Loader After Shrink"
        '
        'SaveSettingsOnShrinkToolStripMenuItem
        '
        Me.SaveSettingsOnShrinkToolStripMenuItem.Name = "SaveSettingsOnShrinkToolStripMenuItem"
        Me.SaveSettingsOnShrinkToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SaveSettingsOnShrinkToolStripMenuItem.Text = "Save Settings On Shrink"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlwaysOnTopToolStripMenuItem, Me.StartTabToolStripMenuItem, Me.SkinsToolStripMenuItem, Me.SaveAllSettingsToolStripMenuItem, Me.LoadAllSettingsToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'AlwaysOnTopToolStripMenuItem
        '
        Me.AlwaysOnTopToolStripMenuItem.Name = "AlwaysOnTopToolStripMenuItem"
        Me.AlwaysOnTopToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AlwaysOnTopToolStripMenuItem.Text = "Always On Top"
        '
        'StartTabToolStripMenuItem
        '
        Me.StartTabToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShrinkAOSToolStripMenuItem, Me.CreateAJADToolStripMenuItem, Me.OTADownloaderToolStripMenuItem, Me.BuildAHybridToolStripMenuItem, Me.InstallAHybridToolStripMenuItem, Me.PhoneToolsToolStripMenuItem, Me.PlayBookToolStripMenuItem, Me.OtherToolStripMenuItem})
        Me.StartTabToolStripMenuItem.Name = "StartTabToolStripMenuItem"
        Me.StartTabToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.StartTabToolStripMenuItem.Text = "Start Tab"
        '
        'ShrinkAOSToolStripMenuItem
        '
        Me.ShrinkAOSToolStripMenuItem.Name = "ShrinkAOSToolStripMenuItem"
        Me.ShrinkAOSToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ShrinkAOSToolStripMenuItem.Text = "Shrink-A-OS"
        '
        'CreateAJADToolStripMenuItem
        '
        Me.CreateAJADToolStripMenuItem.Name = "CreateAJADToolStripMenuItem"
        Me.CreateAJADToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CreateAJADToolStripMenuItem.Text = "Create-A-JAD"
        '
        'OTADownloaderToolStripMenuItem
        '
        Me.OTADownloaderToolStripMenuItem.Name = "OTADownloaderToolStripMenuItem"
        Me.OTADownloaderToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.OTADownloaderToolStripMenuItem.Text = "OTA Downloader"
        '
        'BuildAHybridToolStripMenuItem
        '
        Me.BuildAHybridToolStripMenuItem.Name = "BuildAHybridToolStripMenuItem"
        Me.BuildAHybridToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.BuildAHybridToolStripMenuItem.Text = "Build-A-Hybrid"
        '
        'InstallAHybridToolStripMenuItem
        '
        Me.InstallAHybridToolStripMenuItem.Name = "InstallAHybridToolStripMenuItem"
        Me.InstallAHybridToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.InstallAHybridToolStripMenuItem.Text = "Install-A-Hybrid"
        '
        'PhoneToolsToolStripMenuItem
        '
        Me.PhoneToolsToolStripMenuItem.Name = "PhoneToolsToolStripMenuItem"
        Me.PhoneToolsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PhoneToolsToolStripMenuItem.Text = "Phone Tools"
        '
        'PlayBookToolStripMenuItem
        '
        Me.PlayBookToolStripMenuItem.Name = "PlayBookToolStripMenuItem"
        Me.PlayBookToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PlayBookToolStripMenuItem.Text = "PlayBook"
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.OtherToolStripMenuItem.Text = "Other"
        '
        'SkinsToolStripMenuItem
        '
        Me.SkinsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DefaultToolStripMenuItem, Me.BlackWhiteToolStripMenuItem, Me.BlackPinkToolStripMenuItem, Me.CustomToolStripMenuItem})
        Me.SkinsToolStripMenuItem.Name = "SkinsToolStripMenuItem"
        Me.SkinsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SkinsToolStripMenuItem.Text = "Skins"
        '
        'DefaultToolStripMenuItem
        '
        Me.DefaultToolStripMenuItem.Name = "DefaultToolStripMenuItem"
        Me.DefaultToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DefaultToolStripMenuItem.Text = "Default"
        '
        'BlackWhiteToolStripMenuItem
        '
        Me.BlackWhiteToolStripMenuItem.Name = "BlackWhiteToolStripMenuItem"
        Me.BlackWhiteToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BlackWhiteToolStripMenuItem.Text = "Black/White"
        '
        'BlackPinkToolStripMenuItem
        '
        Me.BlackPinkToolStripMenuItem.Name = "BlackPinkToolStripMenuItem"
        Me.BlackPinkToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BlackPinkToolStripMenuItem.Text = "Black/Pink"
        '
        'CustomToolStripMenuItem
        '
        Me.CustomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackgroundToolStripMenuItem, Me.ForegroundTextToolStripMenuItem})
        Me.CustomToolStripMenuItem.Name = "CustomToolStripMenuItem"
        Me.CustomToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CustomToolStripMenuItem.Text = "Custom"
        '
        'BackgroundToolStripMenuItem
        '
        Me.BackgroundToolStripMenuItem.Name = "BackgroundToolStripMenuItem"
        Me.BackgroundToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.BackgroundToolStripMenuItem.Text = "Background"
        '
        'ForegroundTextToolStripMenuItem
        '
        Me.ForegroundTextToolStripMenuItem.Name = "ForegroundTextToolStripMenuItem"
        Me.ForegroundTextToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ForegroundTextToolStripMenuItem.Text = "Foreground Text"
        '
        'SaveAllSettingsToolStripMenuItem
        '
        Me.SaveAllSettingsToolStripMenuItem.Name = "SaveAllSettingsToolStripMenuItem"
        Me.SaveAllSettingsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SaveAllSettingsToolStripMenuItem.Text = "Save All Settings"
        '
        'LoadAllSettingsToolStripMenuItem
        '
        Me.LoadAllSettingsToolStripMenuItem.Name = "LoadAllSettingsToolStripMenuItem"
        Me.LoadAllSettingsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.LoadAllSettingsToolStripMenuItem.Text = "Load All Settings"
        '
        'WelsaZaToolStripMenuItem
        '
        Me.WelsaZaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HomeToolStripMenuItem, Me.ForumsToolStripMenuItem, Me.DownloadsToolStripMenuItem, Me.StoreToolStripMenuItem, Me.HelpCenterToolStripMenuItem, Me.DeviceUnlocksToolStripMenuItem, Me.ChatBoxToolStripMenuItem, Me.WelsaZaVIPToolStripMenuItem})
        Me.WelsaZaToolStripMenuItem.Name = "WelsaZaToolStripMenuItem"
        Me.WelsaZaToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.WelsaZaToolStripMenuItem.Text = "WelsaZa"
        '
        'HomeToolStripMenuItem
        '
        Me.HomeToolStripMenuItem.Name = "HomeToolStripMenuItem"
        Me.HomeToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.HomeToolStripMenuItem.Text = "Home"
        '
        'ForumsToolStripMenuItem
        '
        Me.ForumsToolStripMenuItem.Name = "ForumsToolStripMenuItem"
        Me.ForumsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ForumsToolStripMenuItem.Text = "Forums"
        '
        'DownloadsToolStripMenuItem
        '
        Me.DownloadsToolStripMenuItem.Name = "DownloadsToolStripMenuItem"
        Me.DownloadsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DownloadsToolStripMenuItem.Text = "Downloads"
        '
        'StoreToolStripMenuItem
        '
        Me.StoreToolStripMenuItem.Name = "StoreToolStripMenuItem"
        Me.StoreToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.StoreToolStripMenuItem.Text = "Store"
        '
        'HelpCenterToolStripMenuItem
        '
        Me.HelpCenterToolStripMenuItem.Name = "HelpCenterToolStripMenuItem"
        Me.HelpCenterToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.HelpCenterToolStripMenuItem.Text = "Help Center"
        '
        'DeviceUnlocksToolStripMenuItem
        '
        Me.DeviceUnlocksToolStripMenuItem.Name = "DeviceUnlocksToolStripMenuItem"
        Me.DeviceUnlocksToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DeviceUnlocksToolStripMenuItem.Text = "Device Unlocks"
        '
        'ChatBoxToolStripMenuItem
        '
        Me.ChatBoxToolStripMenuItem.Name = "ChatBoxToolStripMenuItem"
        Me.ChatBoxToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ChatBoxToolStripMenuItem.Text = "Chat Box"
        '
        'WelsaZaVIPToolStripMenuItem
        '
        Me.WelsaZaVIPToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SignUpToolStripMenuItem, Me.GoToWebsiteToolStripMenuItem})
        Me.WelsaZaVIPToolStripMenuItem.Name = "WelsaZaVIPToolStripMenuItem"
        Me.WelsaZaVIPToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.WelsaZaVIPToolStripMenuItem.Text = "WelsaZa VIP"
        '
        'SignUpToolStripMenuItem
        '
        Me.SignUpToolStripMenuItem.Name = "SignUpToolStripMenuItem"
        Me.SignUpToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.SignUpToolStripMenuItem.Text = "Sign Up"
        '
        'GoToWebsiteToolStripMenuItem
        '
        Me.GoToWebsiteToolStripMenuItem.Name = "GoToWebsiteToolStripMenuItem"
        Me.GoToWebsiteToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.GoToWebsiteToolStripMenuItem.Text = "Go To Website"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToToolStripMenuItem1, Me.CheckForUpdatesToolStripMenuItem, Me.CheckAtStartToolStripMenuItem, Me.ChangeLogToolStripMenuItem, Me.ForumTopicsToolStripMenuItem, Me.TwitterToolStripMenuItem, Me.ReportABugToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'HowToToolStripMenuItem1
        '
        Me.HowToToolStripMenuItem1.Name = "HowToToolStripMenuItem1"
        Me.HowToToolStripMenuItem1.Size = New System.Drawing.Size(177, 22)
        Me.HowToToolStripMenuItem1.Text = "How To..."
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check For Updates"
        '
        'CheckAtStartToolStripMenuItem
        '
        Me.CheckAtStartToolStripMenuItem.Name = "CheckAtStartToolStripMenuItem"
        Me.CheckAtStartToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.CheckAtStartToolStripMenuItem.Text = "Check At Start"
        '
        'ChangeLogToolStripMenuItem
        '
        Me.ChangeLogToolStripMenuItem.Name = "ChangeLogToolStripMenuItem"
        Me.ChangeLogToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ChangeLogToolStripMenuItem.Text = "Change Log"
        '
        'ForumTopicsToolStripMenuItem
        '
    End Sub


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ForumTopicsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BBHybridsToolStripMenuItem, Me.BlackBerryOSToolStripMenuItem, Me.BerryAddictedToolStripMenuItem, Me.CrackBerryToolStripMenuItem, Me.TheMobiZoneToolStripMenuItem})
        Me.ForumTopicsToolStripMenuItem.Name = "ForumTopicsToolStripMenuItem"
        Me.ForumTopicsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ForumTopicsToolStripMenuItem.Text = "Forum Topics"
        '
        'BBHybridsToolStripMenuItem
        '
        Me.BBHybridsToolStripMenuItem.Name = "BBHybridsToolStripMenuItem"
        Me.BBHybridsToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.BBHybridsToolStripMenuItem.Text = "BBHybrids"
        '
        'BlackBerryOSToolStripMenuItem
        '
        Me.BlackBerryOSToolStripMenuItem.Name = "BlackBerryOSToolStripMenuItem"
        Me.BlackBerryOSToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.BlackBerryOSToolStripMenuItem.Text = "BlackBerryOS"
        '
        'BerryAddictedToolStripMenuItem
        '
        Me.BerryAddictedToolStripMenuItem.Name = "BerryAddictedToolStripMenuItem"
        Me.BerryAddictedToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.BerryAddictedToolStripMenuItem.Text = "BerryAddicted"
        '
        'CrackBerryToolStripMenuItem
        '
        Me.CrackBerryToolStripMenuItem.Name = "CrackBerryToolStripMenuItem"
        Me.CrackBerryToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.CrackBerryToolStripMenuItem.Text = "CrackBerry"
        '
        'TheMobiZoneToolStripMenuItem
        '
        Me.TheMobiZoneToolStripMenuItem.Name = "TheMobiZoneToolStripMenuItem"
        Me.TheMobiZoneToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.TheMobiZoneToolStripMenuItem.Text = "TheMobiZone"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'ReportABugToolStripMenuItem
        '
        Me.ReportABugToolStripMenuItem.Name = "ReportABugToolStripMenuItem"
        Me.ReportABugToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ReportABugToolStripMenuItem.Text = "Report a Bug"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'OSFolder
        '
        Me.OSFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OSFolder.Location = New System.Drawing.Point(107, 55)
        Me.OSFolder.Name = "OSFolder"
        Me.OSFolder.Size = New System.Drawing.Size(701, 20)
        Me.OSFolder.TabIndex = 186
        Me.ToolTip1.SetToolTip(Me.OSFolder, "Your OS folder")
        '
        'Browse
        '
        Me.Browse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Browse.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Browse.Location = New System.Drawing.Point(27, 51)
        Me.Browse.Name = "Browse"
        Me.Browse.Size = New System.Drawing.Size(75, 25)
        Me.Browse.TabIndex = 187
        Me.Browse.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.Browse, "Browse for your OS folder")
        Me.Browse.UseVisualStyleBackColor = True
        '
        'SelectOSText
        '
        Me.SelectOSText.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.SelectOSText.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SelectOSText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SelectOSText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectOSText.Location = New System.Drawing.Point(71, 34)
        Me.SelectOSText.Name = "SelectOSText"
        Me.SelectOSText.Size = New System.Drawing.Size(127, 15)
        Me.SelectOSText.TabIndex = 188
        Me.SelectOSText.Text = "Select OS Folder:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.StartTab)
        Me.TabControl1.Controls.Add(Me.ShrinkTab)
        Me.TabControl1.Controls.Add(Me.CaJTab)
        Me.TabControl1.Controls.Add(Me.OTADownloader)
        Me.TabControl1.Controls.Add(Me.BaHTab)
        Me.TabControl1.Controls.Add(Me.IaHTab)
        Me.TabControl1.Controls.Add(Me.ToolsTab)
        Me.TabControl1.Controls.Add(Me.PlayBookTab)
        Me.TabControl1.Controls.Add(Me.OtherTab)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(-3, 80)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(846, 560)
        Me.TabControl1.TabIndex = 191
        Me.ToolTip1.SetToolTip(Me.TabControl1, "Choose a tab from here...")
        '
        'StartTab
        '
        Me.StartTab.BackColor = System.Drawing.SystemColors.Control
        Me.StartTab.Controls.Add(Me.DeleteVendor)
        Me.StartTab.Controls.Add(Me.WWYLTD)
        Me.StartTab.Controls.Add(Me.CreateShortcut)
        Me.StartTab.Controls.Add(Me.DORNEZALogoButton)
        Me.StartTab.Location = New System.Drawing.Point(4, 22)
        Me.StartTab.Name = "StartTab"
        Me.StartTab.Padding = New System.Windows.Forms.Padding(3)
        Me.StartTab.Size = New System.Drawing.Size(838, 534)
        Me.StartTab.TabIndex = 2
        Me.StartTab.Text = "Start"
        Me.ToolTip1.SetToolTip(Me.StartTab, "Choose where to go to here")
        '
        'DeleteVendor
        '
        Me.DeleteVendor.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DeleteVendor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteVendor.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteVendor.Location = New System.Drawing.Point(11, 474)
        Me.DeleteVendor.Name = "DeleteVendor"
        Me.DeleteVendor.Size = New System.Drawing.Size(223, 27)
        Me.DeleteVendor.TabIndex = 215
        Me.DeleteVendor.Text = "Delete Vendor.xml"
        Me.ToolTip1.SetToolTip(Me.DeleteVendor, "Go To Other")
        Me.DeleteVendor.UseVisualStyleBackColor = True
        '
        'WWYLTD
        '
        Me.WWYLTD.Controls.Add(Me.StartShrink)
        Me.WWYLTD.Controls.Add(Me.StartPlayBook)
        Me.WWYLTD.Controls.Add(Me.StartCAJ)
        Me.WWYLTD.Controls.Add(Me.StartIaH)
        Me.WWYLTD.Controls.Add(Me.StartOther)
        Me.WWYLTD.Controls.Add(Me.StartTools)
        Me.WWYLTD.Controls.Add(Me.StartBaH)
        Me.WWYLTD.Controls.Add(Me.StartOTA)
        Me.WWYLTD.Controls.Add(Me.Donation)
        Me.WWYLTD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.WWYLTD.Location = New System.Drawing.Point(297, 25)
        Me.WWYLTD.Name = "WWYLTD"
        Me.WWYLTD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WWYLTD.Size = New System.Drawing.Size(244, 485)
        Me.WWYLTD.TabIndex = 214
        Me.WWYLTD.TabStop = False
        Me.WWYLTD.Text = "Where would you like to go:"
        '
        'StartShrink
        '
        Me.StartShrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartShrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartShrink.Location = New System.Drawing.Point(20, 25)
        Me.StartShrink.Name = "StartShrink"
        Me.StartShrink.Size = New System.Drawing.Size(205, 47)
        Me.StartShrink.TabIndex = 202
        Me.StartShrink.Text = "Shrink-A-OS"
        Me.ToolTip1.SetToolTip(Me.StartShrink, "Go To Shrink-A-OS")
        Me.StartShrink.UseVisualStyleBackColor = True
        '
        'StartPlayBook
        '
        Me.StartPlayBook.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartPlayBook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartPlayBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartPlayBook.Location = New System.Drawing.Point(20, 343)
        Me.StartPlayBook.Name = "StartPlayBook"
        Me.StartPlayBook.Size = New System.Drawing.Size(205, 47)
        Me.StartPlayBook.TabIndex = 212
        Me.StartPlayBook.Text = "PlayBook"
        Me.ToolTip1.SetToolTip(Me.StartPlayBook, "Go To Other")
        Me.StartPlayBook.UseVisualStyleBackColor = True
        '
        'StartCAJ
        '
        Me.StartCAJ.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartCAJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartCAJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartCAJ.Location = New System.Drawing.Point(20, 78)
        Me.StartCAJ.Name = "StartCAJ"
        Me.StartCAJ.Size = New System.Drawing.Size(205, 47)
        Me.StartCAJ.TabIndex = 204
        Me.StartCAJ.Text = "Create-A-JAD"
        Me.ToolTip1.SetToolTip(Me.StartCAJ, "Go To Create-A-JAD")
        Me.StartCAJ.UseVisualStyleBackColor = True
        '
        'StartIaH
        '
        Me.StartIaH.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartIaH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartIaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartIaH.Location = New System.Drawing.Point(20, 237)
        Me.StartIaH.Name = "StartIaH"
        Me.StartIaH.Size = New System.Drawing.Size(205, 47)
        Me.StartIaH.TabIndex = 211
        Me.StartIaH.Text = "Install-A-Hybrid"
        Me.ToolTip1.SetToolTip(Me.StartIaH, "Go To Build-A-Hybrid")
        Me.StartIaH.UseVisualStyleBackColor = True
        '
        'StartOther
        '
        Me.StartOther.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartOther.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartOther.Location = New System.Drawing.Point(20, 396)
        Me.StartOther.Name = "StartOther"
        Me.StartOther.Size = New System.Drawing.Size(205, 47)
        Me.StartOther.TabIndex = 205
        Me.StartOther.Text = "Other"
        Me.ToolTip1.SetToolTip(Me.StartOther, "Go To Other")
        Me.StartOther.UseVisualStyleBackColor = True
        '
        'StartTools
        '
        Me.StartTools.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartTools.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartTools.Location = New System.Drawing.Point(20, 290)
        Me.StartTools.Name = "StartTools"
        Me.StartTools.Size = New System.Drawing.Size(205, 47)
        Me.StartTools.TabIndex = 209
        Me.StartTools.Text = "Phone Tools"
        Me.ToolTip1.SetToolTip(Me.StartTools, "Go To Phone Tools")
        Me.StartTools.UseVisualStyleBackColor = True
        '
        'StartBaH
        '
        Me.StartBaH.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartBaH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartBaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.StartBaH.Location = New System.Drawing.Point(20, 184)
        Me.StartBaH.Name = "StartBaH"
        Me.StartBaH.Size = New System.Drawing.Size(205, 47)
        Me.StartBaH.TabIndex = 207
        Me.StartBaH.Text = "Build-A-Hybrid"
        Me.ToolTip1.SetToolTip(Me.StartBaH, "Go To Build-A-Hybrid")
        Me.StartBaH.UseVisualStyleBackColor = True
        '
        'StartOTA
        '
        Me.StartOTA.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StartOTA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartOTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.StartOTA.Location = New System.Drawing.Point(20, 131)
        Me.StartOTA.Name = "StartOTA"
        Me.StartOTA.Size = New System.Drawing.Size(205, 47)
        Me.StartOTA.TabIndex = 208
        Me.StartOTA.Text = "OTA Downloader"
        Me.ToolTip1.SetToolTip(Me.StartOTA, "Go To OTA Downloader")
        Me.StartOTA.UseVisualStyleBackColor = True
        '
        'Donation
        '
        Me.Donation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Donation.Image = CType(resources.GetObject("Donation.Image"), System.Drawing.Image)
        Me.Donation.Location = New System.Drawing.Point(74, 449)
        Me.Donation.Name = "Donation"
        Me.Donation.Size = New System.Drawing.Size(92, 30)
        Me.Donation.TabIndex = 205
        Me.Donation.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Donation, "Donate if you'd like!")
        '
        'CreateShortcut
        '
        Me.CreateShortcut.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CreateShortcut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreateShortcut.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateShortcut.Location = New System.Drawing.Point(11, 505)
        Me.CreateShortcut.Name = "CreateShortcut"
        Me.CreateShortcut.Size = New System.Drawing.Size(223, 27)
        Me.CreateShortcut.TabIndex = 213
        Me.CreateShortcut.Text = "Create Desktop Shortcut"
        Me.ToolTip1.SetToolTip(Me.CreateShortcut, "Create/Remove Desktop Shortcut")
        Me.CreateShortcut.UseVisualStyleBackColor = True
        '
        'DORNEZALogoButton
        '
        Me.DORNEZALogoButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DORNEZALogoButton.Image = CType(resources.GetObject("DORNEZALogoButton.Image"), System.Drawing.Image)
        Me.DORNEZALogoButton.InitialImage = CType(resources.GetObject("DORNEZALogoButton.InitialImage"), System.Drawing.Image)
        Me.DORNEZALogoButton.Location = New System.Drawing.Point(691, 489)
        Me.DORNEZALogoButton.Name = "DORNEZALogoButton"
        Me.DORNEZALogoButton.Size = New System.Drawing.Size(142, 42)
        Me.DORNEZALogoButton.TabIndex = 206
        Me.DORNEZALogoButton.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DORNEZALogoButton, "project-home.example")
        '
        'ShrinkTab
        '
        Me.ShrinkTab.BackColor = System.Drawing.SystemColors.Control
        Me.ShrinkTab.Controls.Add(Me.CustomGroupBox)
        Me.ShrinkTab.Controls.Add(Me.DefaultsBox)
        Me.ShrinkTab.Controls.Add(Me.BBBox1)
        Me.ShrinkTab.Controls.Add(Me.CustomShrink)
        Me.ShrinkTab.Controls.Add(Me.ShrinkHelp)
        Me.ShrinkTab.Controls.Add(Me.LiveShrinkInfo)
        Me.ShrinkTab.Controls.Add(Me.SelectBox)
        Me.ShrinkTab.Controls.Add(Me.SettingsBox)
        Me.ShrinkTab.Controls.Add(Me.DefFontsBox)
        Me.ShrinkTab.Controls.Add(Me.LiveShrink)
        Me.ShrinkTab.Controls.Add(Me.Advanced)
        Me.ShrinkTab.Controls.Add(Me.TweetShrink)
        Me.ShrinkTab.Controls.Add(Me.EngGroupBox)
        Me.ShrinkTab.Controls.Add(Me.Loader1)
        Me.ShrinkTab.Controls.Add(Me.AppGroupBox)
        Me.ShrinkTab.Controls.Add(Me.IMGroupBox)
        Me.ShrinkTab.Controls.Add(Me.LangGroupBox)
        Me.ShrinkTab.Controls.Add(Me.GamesGroupBox)
        Me.ShrinkTab.Controls.Add(Me.Putitback)
        Me.ShrinkTab.Controls.Add(Me.ShrinkInfoBox)
        Me.ShrinkTab.Controls.Add(Me.ShrinkProgressBar)
        Me.ShrinkTab.Controls.Add(Me.Shrink)
        Me.ShrinkTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShrinkTab.Location = New System.Drawing.Point(4, 22)
        Me.ShrinkTab.Name = "ShrinkTab"
        Me.ShrinkTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ShrinkTab.Size = New System.Drawing.Size(838, 534)
        Me.ShrinkTab.TabIndex = 0
        Me.ShrinkTab.Text = "Shrink-A-OS"
        Me.ToolTip1.SetToolTip(Me.ShrinkTab, "For all your OS shrinking needs! Select what you would like to remove.")
        '
        'CustomGroupBox
        '
        Me.CustomGroupBox.Controls.Add(Me.CustomShrinkBox)
        Me.CustomGroupBox.Controls.Add(Me.CustomShrinkOK)
        Me.CustomGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.CustomGroupBox.Location = New System.Drawing.Point(289, 147)
        Me.CustomGroupBox.Name = "CustomGroupBox"
        Me.CustomGroupBox.Size = New System.Drawing.Size(261, 240)
        Me.CustomGroupBox.TabIndex = 214
        Me.CustomGroupBox.TabStop = False
        Me.CustomGroupBox.Text = "Custom Shrink:"
        Me.CustomGroupBox.Visible = False
        '
        'CustomShrinkBox
        '
        Me.CustomShrinkBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomShrinkBox.Location = New System.Drawing.Point(6, 18)
        Me.CustomShrinkBox.Name = "CustomShrinkBox"
        Me.CustomShrinkBox.Size = New System.Drawing.Size(248, 189)
        Me.CustomShrinkBox.TabIndex = 217
        Me.CustomShrinkBox.Text = "Enter your custom shrinking items, seperated by line. Example: net_rim_bb_*"
        Me.ToolTip1.SetToolTip(Me.CustomShrinkBox, "Enter your custom shrinking items, seperated by line. ")
        '
        'CustomShrinkOK
        '
        Me.CustomShrinkOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CustomShrinkOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomShrinkOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CustomShrinkOK.Location = New System.Drawing.Point(7, 209)
        Me.CustomShrinkOK.Name = "CustomShrinkOK"
        Me.CustomShrinkOK.Size = New System.Drawing.Size(246, 27)
        Me.CustomShrinkOK.TabIndex = 218
        Me.CustomShrinkOK.Text = "Use Custom Shrink Settings"
        Me.ToolTip1.SetToolTip(Me.CustomShrinkOK, "Select all options above (Ctrl + A)")
        Me.CustomShrinkOK.UseVisualStyleBackColor = True
        '
        'DefaultsBox
        '
        Me.DefaultsBox.Controls.Add(Me.Music)
        Me.DefaultsBox.Controls.Add(Me.RemoveMedia)
        Me.DefaultsBox.Controls.Add(Me.Backgrounds)
        Me.DefaultsBox.Controls.Add(Me.Ringtones)
        Me.DefaultsBox.Controls.Add(Me.Themes)
        Me.DefaultsBox.Controls.Add(Me.Videos)
        Me.DefaultsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.DefaultsBox.Location = New System.Drawing.Point(570, 247)
        Me.DefaultsBox.Name = "DefaultsBox"
        Me.DefaultsBox.Size = New System.Drawing.Size(98, 121)
        Me.DefaultsBox.TabIndex = 213
        Me.DefaultsBox.TabStop = False
        Me.DefaultsBox.Text = "Media:"
        '
        'Music
        '
        Me.Music.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Music.AutoSize = True
        Me.Music.Checked = Global.IxveRen.My.MySettings.Default.Music
        Me.Music.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Music", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Music.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Music.Location = New System.Drawing.Point(7, 51)
        Me.Music.Name = "Music"
        Me.Music.Size = New System.Drawing.Size(54, 17)
        Me.Music.TabIndex = 68
        Me.Music.Text = "Music"
        Me.ToolTip1.SetToolTip(Me.Music, "Default Music")
        Me.Music.UseVisualStyleBackColor = True
        '
        'RemoveMedia
        '
        Me.RemoveMedia.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.RemoveMedia.AutoSize = True
        Me.RemoveMedia.Checked = Global.IxveRen.My.MySettings.Default.RemoveMedia
        Me.RemoveMedia.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "RemoveDefaults", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RemoveMedia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveMedia.Location = New System.Drawing.Point(7, 17)
        Me.RemoveMedia.Name = "RemoveMedia"
        Me.RemoveMedia.Size = New System.Drawing.Size(79, 17)
        Me.RemoveMedia.TabIndex = 16
        Me.RemoveMedia.Text = "Shrink all"
        Me.ToolTip1.SetToolTip(Me.RemoveMedia, "Shrink all defaults")
        Me.RemoveMedia.UseVisualStyleBackColor = True
        '
        'Backgrounds
        '
        Me.Backgrounds.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Backgrounds.AutoSize = True
        Me.Backgrounds.Checked = Global.IxveRen.My.MySettings.Default.DBG
        Me.Backgrounds.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "DBG", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Backgrounds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Backgrounds.Location = New System.Drawing.Point(7, 34)
        Me.Backgrounds.Name = "Backgrounds"
        Me.Backgrounds.Size = New System.Drawing.Size(89, 17)
        Me.Backgrounds.TabIndex = 24
        Me.Backgrounds.Text = "Backgrounds"
        Me.ToolTip1.SetToolTip(Me.Backgrounds, "Default Backgrounds")
        Me.Backgrounds.UseVisualStyleBackColor = True
        '
        'Ringtones
        '
        Me.Ringtones.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Ringtones.AutoSize = True
        Me.Ringtones.Checked = Global.IxveRen.My.MySettings.Default.DRT
        Me.Ringtones.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "DRT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ringtones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ringtones.Location = New System.Drawing.Point(7, 68)
        Me.Ringtones.Name = "Ringtones"
        Me.Ringtones.Size = New System.Drawing.Size(74, 17)
        Me.Ringtones.TabIndex = 59
        Me.Ringtones.Text = "Ringtones"
        Me.ToolTip1.SetToolTip(Me.Ringtones, "Default Ringtones")
        Me.Ringtones.UseVisualStyleBackColor = True
        '
        'Themes
        '
        Me.Themes.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Themes.AutoSize = True
        Me.Themes.Checked = Global.IxveRen.My.MySettings.Default.DT
        Me.Themes.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "DT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Themes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Themes.Location = New System.Drawing.Point(7, 85)
        Me.Themes.Name = "Themes"
        Me.Themes.Size = New System.Drawing.Size(64, 17)
        Me.Themes.TabIndex = 63
        Me.Themes.Text = "Themes"
        Me.ToolTip1.SetToolTip(Me.Themes, "Default Themes that are not required to be installed")
        Me.Themes.UseVisualStyleBackColor = True
        '
        'Videos
        '
        Me.Videos.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Videos.AutoSize = True
        Me.Videos.Checked = Global.IxveRen.My.MySettings.Default.DV
        Me.Videos.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "DV", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Videos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Videos.Location = New System.Drawing.Point(7, 102)
        Me.Videos.Name = "Videos"
        Me.Videos.Size = New System.Drawing.Size(58, 17)
        Me.Videos.TabIndex = 67
        Me.Videos.Text = "Videos"
        Me.ToolTip1.SetToolTip(Me.Videos, "Default Videos including the tutorial videos")
        Me.Videos.UseVisualStyleBackColor = True
        '
        'BBBox1
        '
        Me.BBBox1.Controls.Add(Me.MobileConf)
        Me.BBBox1.Controls.Add(Me.DeviceAnalyzer)
        Me.BBBox1.Controls.Add(Me.BBRadio)
        Me.BBBox1.Controls.Add(Me.Plans)
        Me.BBBox1.Controls.Add(Me.AppWorld)
        Me.BBBox1.Controls.Add(Me.BBProtect)
        Me.BBBox1.Controls.Add(Me.Maps)
        Me.BBBox1.Controls.Add(Me.News)
        Me.BBBox1.Controls.Add(Me.Podcasts)
        Me.BBBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.BBBox1.Location = New System.Drawing.Point(315, 387)
        Me.BBBox1.Name = "BBBox1"
        Me.BBBox1.Size = New System.Drawing.Size(373, 54)
        Me.BBBox1.TabIndex = 209
        Me.BBBox1.TabStop = False
        Me.BBBox1.Text = "BlackBerry:"
        '
        'MobileConf
        '
        Me.MobileConf.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MobileConf.AutoSize = True
        Me.MobileConf.Checked = Global.IxveRen.My.MySettings.Default.MobileConf
        Me.MobileConf.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "MobileConf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MobileConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobileConf.Location = New System.Drawing.Point(246, 16)
        Me.MobileConf.Name = "MobileConf"
        Me.MobileConf.Size = New System.Drawing.Size(123, 17)
        Me.MobileConf.TabIndex = 232
        Me.MobileConf.Text = "Mobile Conferencing"
        Me.ToolTip1.SetToolTip(Me.MobileConf, "BlackBerry Mobile Conferencing")
        Me.MobileConf.UseVisualStyleBackColor = True
        '
        'DeviceAnalyzer
        '
        Me.DeviceAnalyzer.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.DeviceAnalyzer.AutoSize = True
        Me.DeviceAnalyzer.Checked = Global.IxveRen.My.MySettings.Default.DeviceAnalyzer
        Me.DeviceAnalyzer.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "DeviceAnalyzer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DeviceAnalyzer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceAnalyzer.Location = New System.Drawing.Point(85, 16)
        Me.DeviceAnalyzer.Name = "DeviceAnalyzer"
        Me.DeviceAnalyzer.Size = New System.Drawing.Size(103, 17)
        Me.DeviceAnalyzer.TabIndex = 231
        Me.DeviceAnalyzer.Text = "Device Analyzer"
        Me.ToolTip1.SetToolTip(Me.DeviceAnalyzer, "This software facilitates determining whether your Handheld Product is operating a" & _
        "s expected or whether there are operational problems requiring further analysis " & _
        "by a trained professional.")
        Me.DeviceAnalyzer.UseVisualStyleBackColor = True
        '
        'BBRadio
        '
        Me.BBRadio.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.BBRadio.AutoSize = True
        Me.BBRadio.Checked = Global.IxveRen.My.MySettings.Default.BBRadio
        Me.BBRadio.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "BBRadio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BBRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBRadio.Location = New System.Drawing.Point(281, 35)
        Me.BBRadio.Name = "BBRadio"
        Me.BBRadio.Size = New System.Drawing.Size(54, 17)
        Me.BBRadio.TabIndex = 226
        Me.BBRadio.Text = "Radio"
        Me.ToolTip1.SetToolTip(Me.BBRadio, "BlackBerry Radio is a mobile radio experience which enables BlackBerry users to d" & _
        "iscover and listen to pre-set radio streams on their BlackBerry devices provided" & _
        " by select radio providers")
        Me.BBRadio.UseVisualStyleBackColor = True
        '
        'Plans
        '
        Me.Plans.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Plans.AutoSize = True
        Me.Plans.Checked = Global.IxveRen.My.MySettings.Default.Plans
        Me.Plans.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Plans", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Plans.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plans.Location = New System.Drawing.Point(69, 35)
        Me.Plans.Name = "Plans"
        Me.Plans.Size = New System.Drawing.Size(52, 17)
        Me.Plans.TabIndex = 230
        Me.Plans.Text = "Plans"
        Me.ToolTip1.SetToolTip(Me.Plans, "Plans Application for BlackBerry Smartphones")
        Me.Plans.UseVisualStyleBackColor = True
        '
        'AppWorld
        '
        Me.AppWorld.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.AppWorld.AutoSize = True
        Me.AppWorld.Checked = Global.IxveRen.My.MySettings.Default.AppWorld
        Me.AppWorld.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "AppWorld", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AppWorld.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppWorld.Location = New System.Drawing.Point(6, 16)
        Me.AppWorld.Name = "AppWorld"
        Me.AppWorld.Size = New System.Drawing.Size(76, 17)
        Me.AppWorld.TabIndex = 189
        Me.AppWorld.Text = "App World"
        Me.ToolTip1.SetToolTip(Me.AppWorld, resources.GetString("AppWorld.ToolTip"))
        Me.AppWorld.UseVisualStyleBackColor = True
        '
        'BBProtect
        '
        Me.BBProtect.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.BBProtect.AutoSize = True
        Me.BBProtect.Checked = Global.IxveRen.My.MySettings.Default.BBProtect
        Me.BBProtect.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "BBProtect", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BBProtect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBProtect.Location = New System.Drawing.Point(211, 35)
        Me.BBProtect.Name = "BBProtect"
        Me.BBProtect.Size = New System.Drawing.Size(60, 17)
        Me.BBProtect.TabIndex = 225
        Me.BBProtect.Text = "Protect"
        Me.ToolTip1.SetToolTip(Me.BBProtect, "BlackBerry Protect")
        Me.BBProtect.UseVisualStyleBackColor = True
        '
        'Maps
        '
        Me.Maps.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Maps.AutoSize = True
        Me.Maps.Checked = Global.IxveRen.My.MySettings.Default.BBMaps
        Me.Maps.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "BBMaps", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Maps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maps.Location = New System.Drawing.Point(191, 16)
        Me.Maps.Name = "Maps"
        Me.Maps.Size = New System.Drawing.Size(52, 17)
        Me.Maps.TabIndex = 60
        Me.Maps.Text = "Maps"
        Me.ToolTip1.SetToolTip(Me.Maps, "Blackberry Maps - Mapping Application for BlackBerry")
        Me.Maps.UseVisualStyleBackColor = True
        '
        'News
        '
        Me.News.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.News.AutoSize = True
        Me.News.Checked = Global.IxveRen.My.MySettings.Default.BBNews
        Me.News.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "BBNews", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.News.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.News.Location = New System.Drawing.Point(6, 35)
        Me.News.Name = "News"
        Me.News.Size = New System.Drawing.Size(53, 17)
        Me.News.TabIndex = 224
        Me.News.Text = "News"
        Me.ToolTip1.SetToolTip(Me.News, "BlackBerry News")
        Me.News.UseVisualStyleBackColor = True
        '
        'Podcasts
        '
        Me.Podcasts.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Podcasts.AutoSize = True
        Me.Podcasts.Checked = Global.IxveRen.My.MySettings.Default.Podcasts
        Me.Podcasts.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Podcasts", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Podcasts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Podcasts.Location = New System.Drawing.Point(131, 35)
        Me.Podcasts.Name = "Podcasts"
        Me.Podcasts.Size = New System.Drawing.Size(70, 17)
        Me.Podcasts.TabIndex = 196
        Me.Podcasts.Text = "Podcasts"
        Me.ToolTip1.SetToolTip(Me.Podcasts, "With Podcasts, you can discover, subscribe to, manage and play premium audio and" & _
        " video podcasts from a RIM catalog")
        Me.Podcasts.UseVisualStyleBackColor = True
        '
        'CustomShrink
        '
        Me.CustomShrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CustomShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CustomShrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CustomShrink.Location = New System.Drawing.Point(540, 505)
        Me.CustomShrink.Name = "CustomShrink"
        Me.CustomShrink.Size = New System.Drawing.Size(151, 27)
        Me.CustomShrink.TabIndex = 219
        Me.CustomShrink.Text = "Custom Shrink"
        Me.ToolTip1.SetToolTip(Me.CustomShrink, "Custom Shrinking allows you to set your own files to shrink")
        Me.CustomShrink.UseVisualStyleBackColor = True
        '
        'ShrinkHelp
        '
        Me.ShrinkHelp.AutoSize = True
        Me.ShrinkHelp.Location = New System.Drawing.Point(797, 519)
        Me.ShrinkHelp.Name = "ShrinkHelp"
        Me.ShrinkHelp.Size = New System.Drawing.Size(33, 13)
        Me.ShrinkHelp.TabIndex = 216
        Me.ShrinkHelp.TabStop = True
        Me.ShrinkHelp.Text = "Help"
        '
        'LiveShrinkInfo
        '
        Me.LiveShrinkInfo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.LiveShrinkInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LiveShrinkInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!, System.Drawing.FontStyle.Bold)
        Me.LiveShrinkInfo.Location = New System.Drawing.Point(519, 505)
        Me.LiveShrinkInfo.Name = "LiveShrinkInfo"
        Me.LiveShrinkInfo.Size = New System.Drawing.Size(19, 27)
        Me.LiveShrinkInfo.TabIndex = 215
        Me.LiveShrinkInfo.Text = "?"
        Me.ToolTip1.SetToolTip(Me.LiveShrinkInfo, "Live Shrink Help")
        Me.LiveShrinkInfo.UseVisualStyleBackColor = True
        '
        'SelectBox
        '
        Me.SelectBox.Controls.Add(Me.SelectAll)
        Me.SelectBox.Controls.Add(Me.SelectNone)
        Me.SelectBox.Location = New System.Drawing.Point(9, 436)
        Me.SelectBox.Name = "SelectBox"
        Me.SelectBox.Size = New System.Drawing.Size(121, 44)
        Me.SelectBox.TabIndex = 214
        Me.SelectBox.TabStop = False
        Me.SelectBox.Text = "Select:"
        '
        'SelectAll
        '
        Me.SelectAll.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SelectAll.Location = New System.Drawing.Point(5, 12)
        Me.SelectAll.Name = "SelectAll"
        Me.SelectAll.Size = New System.Drawing.Size(56, 27)
        Me.SelectAll.TabIndex = 188
        Me.SelectAll.Text = "All"
        Me.ToolTip1.SetToolTip(Me.SelectAll, "Select all options above (Ctrl + A)")
        Me.SelectAll.UseVisualStyleBackColor = True
        '
        'SelectNone
        '
        Me.SelectNone.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SelectNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SelectNone.Location = New System.Drawing.Point(61, 12)
        Me.SelectNone.Name = "SelectNone"
        Me.SelectNone.Size = New System.Drawing.Size(56, 27)
        Me.SelectNone.TabIndex = 189
        Me.SelectNone.Text = "None"
        Me.ToolTip1.SetToolTip(Me.SelectNone, "Deselect all options above (Ctrl + Del)")
        Me.SelectNone.UseVisualStyleBackColor = True
        '
        'SettingsBox
        '
        Me.SettingsBox.Controls.Add(Me.LoadShrink)
        Me.SettingsBox.Controls.Add(Me.SaveShrink)
        Me.SettingsBox.Location = New System.Drawing.Point(9, 486)
        Me.SettingsBox.Name = "SettingsBox"
        Me.SettingsBox.Size = New System.Drawing.Size(121, 44)
        Me.SettingsBox.TabIndex = 212
        Me.SettingsBox.TabStop = False
        Me.SettingsBox.Text = "Settings:"
        '
        'LoadShrink
        '
        Me.LoadShrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.LoadShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadShrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LoadShrink.Location = New System.Drawing.Point(5, 13)
        Me.LoadShrink.Name = "LoadShrink"
        Me.LoadShrink.Size = New System.Drawing.Size(56, 27)
        Me.LoadShrink.TabIndex = 207
        Me.LoadShrink.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.LoadShrink, "Load settings from ShrinkSettings.ini")
        Me.LoadShrink.UseVisualStyleBackColor = True
        '
        'SaveShrink
        '
        Me.SaveShrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SaveShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveShrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.SaveShrink.Location = New System.Drawing.Point(61, 13)
        Me.SaveShrink.Name = "SaveShrink"
        Me.SaveShrink.Size = New System.Drawing.Size(56, 27)
        Me.SaveShrink.TabIndex = 206
        Me.SaveShrink.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.SaveShrink, "Save settings from ShrinkSettings.ini")
        Me.SaveShrink.UseVisualStyleBackColor = True
        '
        'DefFontsBox
        '
        Me.DefFontsBox.Controls.Add(Me.Emoji)
        Me.DefFontsBox.Controls.Add(Me.Latin)
        Me.DefFontsBox.Controls.Add(Me.Monotype)
        Me.DefFontsBox.Controls.Add(Me.ThaiFont)
        Me.DefFontsBox.Controls.Add(Me.GlobalFont)
        Me.DefFontsBox.Controls.Add(Me.JapaneseFont)
        Me.DefFontsBox.Controls.Add(Me.Indic)
        Me.DefFontsBox.Controls.Add(Me.ArabicFont)
        Me.DefFontsBox.Controls.Add(Me.Arial)
        Me.DefFontsBox.Controls.Add(Me.Georgia)
        Me.DefFontsBox.Controls.Add(Me.Tahoma)
        Me.DefFontsBox.Controls.Add(Me.RemoveFonts)
        Me.DefFontsBox.Controls.Add(Me.Courier)
        Me.DefFontsBox.Controls.Add(Me.Misc)
        Me.DefFontsBox.Controls.Add(Me.Times)
        Me.DefFontsBox.Controls.Add(Me.European)
        Me.DefFontsBox.Controls.Add(Me.Verdana)
        Me.DefFontsBox.Controls.Add(Me.Trebuchet)
        Me.DefFontsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold)
        Me.DefFontsBox.Location = New System.Drawing.Point(316, 1)
        Me.DefFontsBox.Name = "DefFontsBox"
        Me.DefFontsBox.Size = New System.Drawing.Size(248, 126)
        Me.DefFontsBox.TabIndex = 211
        Me.DefFontsBox.TabStop = False
        Me.DefFontsBox.Text = "Fonts:"
        '
        'Emoji
        '
        Me.Emoji.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Emoji.AutoSize = True
        Me.Emoji.Checked = Global.IxveRen.My.MySettings.Default.Emoji
        Me.Emoji.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Emoji", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Emoji.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emoji.Location = New System.Drawing.Point(6, 85)
        Me.Emoji.Name = "Emoji"
        Me.Emoji.Size = New System.Drawing.Size(51, 17)
        Me.Emoji.TabIndex = 28
        Me.Emoji.Text = "Emoji"
        Me.ToolTip1.SetToolTip(Me.Emoji, "BlackBerry Bitmap Emoji Font Library")
        Me.Emoji.UseVisualStyleBackColor = True
        '
        'Latin
        '
        Me.Latin.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Latin.AutoSize = True
        Me.Latin.Checked = Global.IxveRen.My.MySettings.Default.Latin
        Me.Latin.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Latin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Latin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Latin.Location = New System.Drawing.Point(85, 85)
        Me.Latin.Name = "Latin"
        Me.Latin.Size = New System.Drawing.Size(49, 17)
        Me.Latin.TabIndex = 27
        Me.Latin.Text = "Latin"
        Me.ToolTip1.SetToolTip(Me.Latin, "Latin Truetype fonts")
        Me.Latin.UseVisualStyleBackColor = True
        '
        'Monotype
        '
        Me.Monotype.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Monotype.AutoSize = True
        Me.Monotype.Checked = Global.IxveRen.My.MySettings.Default.Monotype
        Me.Monotype.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Monotype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Monotype.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monotype.Location = New System.Drawing.Point(160, 14)
        Me.Monotype.Name = "Monotype"
        Me.Monotype.Size = New System.Drawing.Size(73, 17)
        Me.Monotype.TabIndex = 26
        Me.Monotype.Text = "Monotype"
        Me.ToolTip1.SetToolTip(Me.Monotype, "Monotype font [required for CJK]")
        Me.Monotype.UseVisualStyleBackColor = True
        '
        'ThaiFont
        '
        Me.ThaiFont.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.ThaiFont.AutoSize = True
        Me.ThaiFont.Checked = Global.IxveRen.My.MySettings.Default.ThaiFont
        Me.ThaiFont.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "ThaiFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ThaiFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThaiFont.Location = New System.Drawing.Point(160, 52)
        Me.ThaiFont.Name = "ThaiFont"
        Me.ThaiFont.Size = New System.Drawing.Size(47, 17)
        Me.ThaiFont.TabIndex = 25
        Me.ThaiFont.Text = "Thai"
        Me.ToolTip1.SetToolTip(Me.ThaiFont, "Thai fonts [required for Thai]")
        Me.ThaiFont.UseVisualStyleBackColor = True
        '
        'GlobalFont
        '
        Me.GlobalFont.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.GlobalFont.AutoSize = True
        Me.GlobalFont.Checked = Global.IxveRen.My.MySettings.Default.GlobalFont
        Me.GlobalFont.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "GlobalFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GlobalFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlobalFont.Location = New System.Drawing.Point(85, 17)
        Me.GlobalFont.Name = "GlobalFont"
        Me.GlobalFont.Size = New System.Drawing.Size(56, 17)
        Me.GlobalFont.TabIndex = 24
        Me.GlobalFont.Text = "Global"
        Me.ToolTip1.SetToolTip(Me.GlobalFont, "Global fonts [required for CJK]")
        Me.GlobalFont.UseVisualStyleBackColor = True
        '
        'JapaneseFont
        '
        Me.JapaneseFont.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.JapaneseFont.AutoSize = True
        Me.JapaneseFont.Checked = Global.IxveRen.My.MySettings.Default.JapaneseFont
        Me.JapaneseFont.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "JapaneseFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.JapaneseFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JapaneseFont.Location = New System.Drawing.Point(85, 67)
        Me.JapaneseFont.Name = "JapaneseFont"
        Me.JapaneseFont.Size = New System.Drawing.Size(72, 17)
        Me.JapaneseFont.TabIndex = 23
        Me.JapaneseFont.Text = "Japanese"
        Me.ToolTip1.SetToolTip(Me.JapaneseFont, "Japanese fonts [required for Japenese]")
        Me.JapaneseFont.UseVisualStyleBackColor = True
        '
        'Indic
        '
        Me.Indic.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Indic.AutoSize = True
        Me.Indic.Checked = Global.IxveRen.My.MySettings.Default.Indic
        Me.Indic.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Indic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Indic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Indic.Location = New System.Drawing.Point(85, 50)
        Me.Indic.Name = "Indic"
        Me.Indic.Size = New System.Drawing.Size(49, 17)
        Me.Indic.TabIndex = 22
        Me.Indic.Text = "Indic"
        Me.ToolTip1.SetToolTip(Me.Indic, "Indic fonts [required for CJK ]")
        Me.Indic.UseVisualStyleBackColor = True
        '
        'ArabicFont
        '
        Me.ArabicFont.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.ArabicFont.AutoSize = True
        Me.ArabicFont.Checked = Global.IxveRen.My.MySettings.Default.Arabic
        Me.ArabicFont.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Arabic", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ArabicFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArabicFont.Location = New System.Drawing.Point(6, 34)
        Me.ArabicFont.Name = "ArabicFont"
        Me.ArabicFont.Size = New System.Drawing.Size(56, 17)
        Me.ArabicFont.TabIndex = 21
        Me.ArabicFont.Text = "Arabic"
        Me.ToolTip1.SetToolTip(Me.ArabicFont, "Arabic fonts/keypad")
        Me.ArabicFont.UseVisualStyleBackColor = True
        '
        'Arial
        '
        Me.Arial.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Arial.AutoSize = True
        Me.Arial.Checked = Global.IxveRen.My.MySettings.Default.Arial
        Me.Arial.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Arial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Arial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Arial.Location = New System.Drawing.Point(6, 50)
        Me.Arial.Name = "Arial"
        Me.Arial.Size = New System.Drawing.Size(46, 17)
        Me.Arial.TabIndex = 20
        Me.Arial.Text = "Arial"
        Me.ToolTip1.SetToolTip(Me.Arial, "Arial font")
        Me.Arial.UseVisualStyleBackColor = True
        '
        'Georgia
        '
        Me.Georgia.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Georgia.AutoSize = True
        Me.Georgia.Checked = Global.IxveRen.My.MySettings.Default.Georgia
        Me.Georgia.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.IxveRen.My.MySettings.Default, "Georgia", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Georgia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Georgia.Location = New System.Drawing.Point(85, 34)
        Me.Georgia.Name = "Georgia"
        Me.Georgia.Size = New System.Drawing.Size(63, 17)
        Me.Georgia.TabIndex = 19
        Me.Georgia.Text = "Georgia"
    End Sub


End Class
