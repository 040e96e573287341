Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InstallDir() As String
            Get
                Return CType(Me("InstallDir"),String)
            End Get
            Set
                Me("InstallDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CaJDir() As String
            Get
                Return CType(Me("CaJDir"),String)
            End Get
            Set
                Me("CaJDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnTop() As Boolean
            Get
                Return CType(Me("OnTop"),Boolean)
            End Get
            Set
                Me("OnTop") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MoveToDir() As Boolean
            Get
                Return CType(Me("MoveToDir"),Boolean)
            End Get
            Set
                Me("MoveToDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoveLangs() As Boolean
            Get
                Return CType(Me("RemoveLangs"),Boolean)
            End Get
            Set
                Me("RemoveLangs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoveGames() As Boolean
            Get
                Return CType(Me("RemoveGames"),Boolean)
            End Get
            Set
                Me("RemoveGames") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoveIMS() As Boolean
            Get
                Return CType(Me("RemoveIMS"),Boolean)
            End Get
            Set
                Me("RemoveIMS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Docs2Go() As Boolean
            Get
                Return CType(Me("Docs2Go"),Boolean)
            End Get
            Set
                Me("Docs2Go") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AppCtr() As Boolean
            Get
                Return CType(Me("AppCtr"),Boolean)
            End Get
            Set
                Me("AppCtr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BBMaps() As Boolean
            Get
                Return CType(Me("BBMaps"),Boolean)
            End Get
            Set
                Me("BBMaps") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CityID() As Boolean
            Get
                Return CType(Me("CityID"),Boolean)
            End Get
            Set
                Me("CityID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HelpFiles() As Boolean
            Get
                Return CType(Me("HelpFiles"),Boolean)
            End Get
            Set
                Me("HelpFiles") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EventLogViewer() As Boolean
            Get
                Return CType(Me("EventLogViewer"),Boolean)
            End Get
            Set
                Me("EventLogViewer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OTAUG() As Boolean
            Get
                Return CType(Me("OTAUG"),Boolean)
            End Get
            Set
                Me("OTAUG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SetupWiz() As Boolean
            Get
                Return CType(Me("SetupWiz"),Boolean)
            End Get
            Set
                Me("SetupWiz") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VCMusic() As Boolean
            Get
                Return CType(Me("VCMusic"),Boolean)
            End Get
            Set
                Me("VCMusic") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VCRhap() As Boolean
            Get
                Return CType(Me("VCRhap"),Boolean)
            End Get
            Set
                Me("VCRhap") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DBG() As Boolean
            Get
                Return CType(Me("DBG"),Boolean)
            End Get
            Set
                Me("DBG") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DRT() As Boolean
            Get
                Return CType(Me("DRT"),Boolean)
            End Get
            Set
                Me("DRT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DT() As Boolean
            Get
                Return CType(Me("DT"),Boolean)
            End Get
            Set
                Me("DT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DV() As Boolean
            Get
                Return CType(Me("DV"),Boolean)
            End Get
            Set
                Me("DV") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VVM() As Boolean
            Get
                Return CType(Me("VVM"),Boolean)
            End Get
            Set
                Me("VVM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VodaMusic() As Boolean
            Get
                Return CType(Me("VodaMusic"),Boolean)
            End Get
            Set
                Me("VodaMusic") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VAD() As Boolean
            Get
                Return CType(Me("VAD"),Boolean)
            End Get
            Set
                Me("VAD") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VNR() As Boolean
            Get
                Return CType(Me("VNR"),Boolean)
            End Get
            Set
                Me("VNR") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PassKW() As Boolean
            Get
                Return CType(Me("PassKW"),Boolean)
            End Get
            Set
                Me("PassKW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SIMC() As Boolean
            Get
                Return CType(Me("SIMC"),Boolean)
            End Get
            Set
                Me("SIMC") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SMIME() As Boolean
            Get
                Return CType(Me("SMIME"),Boolean)
            End Get
            Set
                Me("SMIME") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TTY() As Boolean
            Get
                Return CType(Me("TTY"),Boolean)
            End Get
            Set
                Me("TTY") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VZNav() As Boolean
            Get
                Return CType(Me("VZNav"),Boolean)
            End Get
            Set
                Me("VZNav") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveToShrink() As Boolean
            Get
                Return CType(Me("SaveToShrink"),Boolean)
            End Get
            Set
                Me("SaveToShrink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AIM() As Boolean
            Get
                Return CType(Me("AIM"),Boolean)
            End Get
            Set
                Me("AIM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BBM() As Boolean
            Get
                Return CType(Me("BBM"),Boolean)
            End Get
            Set
                Me("BBM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Facebook() As Boolean
            Get
                Return CType(Me("Facebook"),Boolean)
            End Get
            Set
                Me("Facebook") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Flickr() As Boolean
            Get
                Return CType(Me("Flickr"),Boolean)
            End Get
            Set
                Me("Flickr") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Gmail() As Boolean
            Get
                Return CType(Me("Gmail"),Boolean)
            End Get
            Set
                Me("Gmail") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GTalk() As Boolean
            Get
                Return CType(Me("GTalk"),Boolean)
            End Get
            Set
                Me("GTalk") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ICQ() As Boolean
            Get
                Return CType(Me("ICQ"),Boolean)
            End Get
            Set
                Me("ICQ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MSN() As Boolean
            Get
                Return CType(Me("MSN"),Boolean)
            End Get
            Set
                Me("MSN") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Yahoo() As Boolean
            Get
                Return CType(Me("Yahoo"),Boolean)
            End Get
            Set
                Me("Yahoo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BlockBreaker() As Boolean
            Get
                Return CType(Me("BlockBreaker"),Boolean)
            End Get
            Set
                Me("BlockBreaker") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Bejeweled() As Boolean
            Get
                Return CType(Me("Bejeweled"),Boolean)
            End Get
            Set
                Me("Bejeweled") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BrickBreaker() As Boolean
            Get
                Return CType(Me("BrickBreaker"),Boolean)
            End Get
            Set
                Me("BrickBreaker") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Peggle() As Boolean
            Get
                Return CType(Me("Peggle"),Boolean)
            End Get
            Set
                Me("Peggle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Klondike() As Boolean
            Get
                Return CType(Me("Klondike"),Boolean)
            End Get
            Set
                Me("Klondike") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Sudoku() As Boolean
            Get
                Return CType(Me("Sudoku"),Boolean)
            End Get
            Set
                Me("Sudoku") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Tetris() As Boolean
            Get
                Return CType(Me("Tetris"),Boolean)
            End Get
            Set
                Me("Tetris") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Texas() As Boolean
            Get
                Return CType(Me("Texas"),Boolean)
            End Get
            Set
                Me("Texas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Sims() As Boolean
            Get
                Return CType(Me("Sims"),Boolean)
            End Get
            Set
                Me("Sims") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property WordMole() As Boolean
            Get
                Return CType(Me("WordMole"),Boolean)
            End Get
            Set
                Me("WordMole") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Sheet2Go() As Boolean
            Get
                Return CType(Me("Sheet2Go"),Boolean)
            End Get
            Set
                Me("Sheet2Go") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Slide2Go() As Boolean
            Get
                Return CType(Me("Slide2Go"),Boolean)
            End Get
            Set
                Me("Slide2Go") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Word2Go() As Boolean
            Get
                Return CType(Me("Word2Go"),Boolean)
            End Get
            Set
                Me("Word2Go") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Monopoly() As Boolean
            Get
                Return CType(Me("Monopoly"),Boolean)
            End Get
            Set
                Me("Monopoly") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StartShrinkTab() As Boolean
            Get
                Return CType(Me("StartShrinkTab"),Boolean)
            End Get
            Set
                Me("StartShrinkTab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StartCAJTab() As Boolean
            Get
                Return CType(Me("StartCAJTab"),Boolean)
            End Get
            Set
                Me("StartCAJTab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ShowWarning() As Integer
            Get
                Return CType(Me("ShowWarning"),Integer)
            End Get
            Set
                Me("ShowWarning") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LoaderDir() As String
            Get
                Return CType(Me("LoaderDir"),String)
            End Get
            Set
                Me("LoaderDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StartBaHTab() As Boolean
            Get
                Return CType(Me("StartBaHTab"),Boolean)
            End Get
            Set
                Me("StartBaHTab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OSFolderBox() As String
            Get
                Return CType(Me("OSFolderBox"),String)
            End Get
            Set
                Me("OSFolderBox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AppWorld() As Boolean
            Get
                Return CType(Me("AppWorld"),Boolean)
            End Get
            Set
                Me("AppWorld") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MusicCN() As Boolean
            Get
                Return CType(Me("MusicCN"),Boolean)
            End Get
            Set
                Me("MusicCN") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Stock() As Boolean
            Get
                Return CType(Me("Stock"),Boolean)
            End Get
            Set
                Me("Stock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Fetion() As Boolean
            Get
                Return CType(Me("Fetion"),Boolean)
            End Get
            Set
                Me("Fetion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VZWPTT() As Boolean
            Get
                Return CType(Me("VZWPTT"),Boolean)
            End Get
            Set
                Me("VZWPTT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TeleNav() As Boolean
            Get
                Return CType(Me("TeleNav"),Boolean)
            End Get
            Set
                Me("TeleNav") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Twitter() As Boolean
            Get
                Return CType(Me("Twitter"),Boolean)
            End Get
            Set
                Me("Twitter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoUpdate() As Boolean
            Get
                Return CType(Me("AutoUpdate"),Boolean)
            End Get
            Set
                Me("AutoUpdate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LunarCalendar() As Boolean
            Get
                Return CType(Me("LunarCalendar"),Boolean)
            End Get
            Set
                Me("LunarCalendar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Financial() As Boolean
            Get
                Return CType(Me("Financial"),Boolean)
            End Get
            Set
                Me("Financial") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Legal() As Boolean
            Get
                Return CType(Me("Legal"),Boolean)
            End Get
            Set
                Me("Legal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Medical() As Boolean
            Get
                Return CType(Me("Medical"),Boolean)
            End Get
            Set
                Me("Medical") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CheckStart() As Boolean
            Get
                Return CType(Me("CheckStart"),Boolean)
            End Get
            Set
                Me("CheckStart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StartOtherTab() As Boolean
            Get
                Return CType(Me("StartOtherTab"),Boolean)
            End Get
            Set
                Me("StartOtherTab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StartOTATab() As Boolean
            Get
                Return CType(Me("StartOTATab"),Boolean)
            End Get
            Set
                Me("StartOTATab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OTADir() As String
            Get
                Return CType(Me("OTADir"),String)
            End Get
            Set
                Me("OTADir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CodList() As String
            Get
                Return CType(Me("CodList"),String)
            End Get
            Set
                Me("CodList") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StartToolsTab() As Boolean
            Get
                Return CType(Me("StartToolsTab"),Boolean)
            End Get
            Set
                Me("StartToolsTab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TweetSize() As String
            Get
                Return CType(Me("TweetSize"),String)
            End Get
            Set
                Me("TweetSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TweetShrunkSize() As String
            Get
                Return CType(Me("TweetShrunkSize"),String)
            End Get
            Set
                Me("TweetShrunkSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MyFaves() As Boolean
            Get
                Return CType(Me("MyFaves"),Boolean)
            End Get
            Set
                Me("MyFaves") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowOverTheTop() As Boolean
            Get
                Return CType(Me("ShowOverTheTop"),Boolean)
            End Get
            Set
                Me("ShowOverTheTop") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoTweet() As Boolean
            Get
                Return CType(Me("AutoTweet"),Boolean)
            End Get
            Set
                Me("AutoTweet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoLoader() As Boolean
            Get
                Return CType(Me("AutoLoader"),Boolean)
            End Get
            Set
                Me("AutoLoader") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveSettingsOnShrink() As Boolean
            Get
                Return CType(Me("SaveSettingsOnShrink"),Boolean)
            End Get
            Set
                Me("SaveSettingsOnShrink") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DefaultTheme() As Boolean
            Get
                Return CType(Me("DefaultTheme"),Boolean)
            End Get
            Set
                Me("DefaultTheme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BlackPinkTheme() As Boolean
            Get
                Return CType(Me("BlackPinkTheme"),Boolean)
            End Get
            Set
                Me("BlackPinkTheme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BlackWhiteTheme() As Boolean
            Get
                Return CType(Me("BlackWhiteTheme"),Boolean)
            End Get
            Set
                Me("BlackWhiteTheme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MobileBackup() As Boolean
            Get
                Return CType(Me("MobileBackup"),Boolean)
            End Get
            Set
                Me("MobileBackup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InputFolder() As String
            Get
                Return CType(Me("InputFolder"),String)
            End Get
            Set
                Me("InputFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OutputFolder() As String
            Get
                Return CType(Me("OutputFolder"),String)
            End Get
            Set
                Me("OutputFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MySpace() As Boolean
            Get
                Return CType(Me("MySpace"),Boolean)
            End Get
            Set
                Me("MySpace") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Feeds() As Boolean
            Get
                Return CType(Me("Feeds"),Boolean)
            End Get
            Set
                Me("Feeds") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Movitalk() As Boolean
            Get
                Return CType(Me("Movitalk"),Boolean)
            End Get
            Set
                Me("Movitalk") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Podcasts() As Boolean
            Get
                Return CType(Me("Podcasts"),Boolean)
            End Get
            Set
                Me("Podcasts") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Backup() As Boolean
            Get
                Return CType(Me("Backup"),Boolean)
            End Get
            Set
                Me("Backup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Music() As Boolean
            Get
                Return CType(Me("Music"),Boolean)
            End Get
            Set
                Me("Music") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property YouTube() As Boolean
            Get
                Return CType(Me("YouTube"),Boolean)
            End Get
            Set
                Me("YouTube") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Arial() As Boolean
            Get
                Return CType(Me("Arial"),Boolean)
            End Get
            Set
                Me("Arial") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Courier() As Boolean
            Get
                Return CType(Me("Courier"),Boolean)
            End Get
            Set
                Me("Courier") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property European() As Boolean
            Get
                Return CType(Me("European"),Boolean)
            End Get
            Set
                Me("European") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Georgia() As Boolean
            Get
                Return CType(Me("Georgia"),Boolean)
            End Get
            Set
                Me("Georgia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Misc() As Boolean
            Get
                Return CType(Me("Misc"),Boolean)
            End Get
            Set
                Me("Misc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Tahoma() As Boolean
            Get
                Return CType(Me("Tahoma"),Boolean)
            End Get
            Set
                Me("Tahoma") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Times() As Boolean
            Get
                Return CType(Me("Times"),Boolean)
            End Get
            Set
                Me("Times") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Trebuchet() As Boolean
            Get
                Return CType(Me("Trebuchet"),Boolean)
            End Get
            Set
                Me("Trebuchet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Verdana() As Boolean
            Get
                Return CType(Me("Verdana"),Boolean)
            End Get
            Set
                Me("Verdana") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoveFonts() As Boolean
            Get
                Return CType(Me("RemoveFonts"),Boolean)
            End Get
            Set
                Me("RemoveFonts") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Slacker() As Boolean
            Get
                Return CType(Me("Slacker"),Boolean)
            End Get
            Set
                Me("Slacker") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MemoPad() As Boolean
            Get
                Return CType(Me("MemoPad"),Boolean)
            End Get
            Set
                Me("MemoPad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Tasks() As Boolean
            Get
                Return CType(Me("Tasks"),Boolean)
            End Get
            Set
                Me("Tasks") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ITPolicyViewer() As Boolean
            Get
                Return CType(Me("ITPolicyViewer"),Boolean)
            End Get
            Set
                Me("ITPolicyViewer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Arabic() As Boolean
            Get
                Return CType(Me("Arabic"),Boolean)
            End Get
            Set
                Me("Arabic") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Indic() As Boolean
            Get
                Return CType(Me("Indic"),Boolean)
            End Get
            Set
                Me("Indic") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property JapaneseFont() As Boolean
            Get
                Return CType(Me("JapaneseFont"),Boolean)
            End Get
            Set
                Me("JapaneseFont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DoDCerts() As Boolean
            Get
                Return CType(Me("DoDCerts"),Boolean)
            End Get
            Set
                Me("DoDCerts") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ATTHotspot() As Boolean
            Get
                Return CType(Me("ATTHotspot"),Boolean)
            End Get
            Set
                Me("ATTHotspot") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SuretypeT12() As Boolean
            Get
                Return CType(Me("SuretypeT12"),Boolean)
            End Get
            Set
                Me("SuretypeT12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoveApps() As Boolean
            Get
                Return CType(Me("RemoveApps"),Boolean)
            End Get
            Set
                Me("RemoveApps") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VersionNumber() As String
            Get
                Return CType(Me("VersionNumber"),String)
            End Get
            Set
                Me("VersionNumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property NewToApp() As Boolean
            Get
                Return CType(Me("NewToApp"),Boolean)
            End Get
            Set
                Me("NewToApp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StartIaHTab() As Boolean
            Get
                Return CType(Me("StartIaHTab"),Boolean)
            End Get
            Set
                Me("StartIaHTab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ThaiFont() As Boolean
            Get
                Return CType(Me("ThaiFont"),Boolean)
            End Get
            Set
                Me("ThaiFont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GlobalFont() As Boolean
            Get
                Return CType(Me("GlobalFont"),Boolean)
            End Get
            Set
                Me("GlobalFont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Basque() As Boolean
            Get
                Return CType(Me("Basque"),Boolean)
            End Get
            Set
                Me("Basque") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ChineseDictionary() As Boolean
            Get
                Return CType(Me("ChineseDictionary"),Boolean)
            End Get
            Set
                Me("ChineseDictionary") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MobileReader() As Boolean
            Get
                Return CType(Me("MobileReader"),Boolean)
            End Get
            Set
                Me("MobileReader") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Monotype() As Boolean
            Get
                Return CType(Me("Monotype"),Boolean)
            End Get
            Set
                Me("Monotype") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ArabicLang() As Boolean
            Get
                Return CType(Me("ArabicLang"),Boolean)
            End Get
            Set
                Me("ArabicLang") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Afrikaans() As Boolean
            Get
                Return CType(Me("Afrikaans"),Boolean)
            End Get
            Set
                Me("Afrikaans") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Catalan() As Boolean
            Get
                Return CType(Me("Catalan"),Boolean)
            End Get
            Set
                Me("Catalan") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Chinese() As Boolean
            Get
                Return CType(Me("Chinese"),Boolean)
            End Get
            Set
                Me("Chinese") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MobileMarket() As Boolean
            Get
                Return CType(Me("MobileMarket"),Boolean)
            End Get
            Set
                Me("MobileMarket") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AddCODFileToList() As Boolean
            Get
                Return CType(Me("AddCODFileToList"),Boolean)
            End Get
            Set
                Me("AddCODFileToList") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BBNews() As Boolean
            Get
                Return CType(Me("BBNews"),Boolean)
            End Get
            Set
                Me("BBNews") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BBProtect() As Boolean
            Get
                Return CType(Me("BBProtect"),Boolean)
            End Get
            Set
                Me("BBProtect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BBRadio() As Boolean
            Get
                Return CType(Me("BBRadio"),Boolean)
            End Get
            Set
                Me("BBRadio") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Amazon() As Boolean
            Get
                Return CType(Me("Amazon"),Boolean)
            End Get
            Set
                Me("Amazon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PIMClient() As Boolean
            Get
                Return CType(Me("PIMClient"),Boolean)
            End Get
            Set
                Me("PIMClient") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property G3eWalk() As Boolean
            Get
                Return CType(Me("G3eWalk"),Boolean)
            End Get
            Set
                Me("G3eWalk") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Czech() As Boolean
            Get
                Return CType(Me("Czech"),Boolean)
            End Get
            Set
                Me("Czech") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Dutch() As Boolean
            Get
                Return CType(Me("Dutch"),Boolean)
            End Get
            Set
                Me("Dutch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Danish() As Boolean
            Get
                Return CType(Me("Danish"),Boolean)
            End Get
            Set
                Me("Danish") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property French() As Boolean
            Get
                Return CType(Me("French"),Boolean)
            End Get
            Set
                Me("French") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoveMedia() As Boolean
            Get
                Return CType(Me("RemoveMedia"),Boolean)
            End Get
            Set
                Me("RemoveMedia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RemoveDefaults() As Boolean
            Get
                Return CType(Me("RemoveDefaults"),Boolean)
            End Get
            Set
                Me("RemoveDefaults") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Galician() As Boolean
            Get
                Return CType(Me("Galician"),Boolean)
            End Get
            Set
                Me("Galician") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Greek() As Boolean
            Get
                Return CType(Me("Greek"),Boolean)
            End Get
            Set
                Me("Greek") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property German() As Boolean
            Get
                Return CType(Me("German"),Boolean)
            End Get
            Set
                Me("German") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Hebrew() As Boolean
            Get
                Return CType(Me("Hebrew"),Boolean)
            End Get
            Set
                Me("Hebrew") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Hindi() As Boolean
            Get
                Return CType(Me("Hindi"),Boolean)
            End Get
            Set
                Me("Hindi") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Hungarian() As Boolean
            Get
                Return CType(Me("Hungarian"),Boolean)
            End Get
            Set
                Me("Hungarian") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Indonesian() As Boolean
            Get
                Return CType(Me("Indonesian"),Boolean)
            End Get
            Set
                Me("Indonesian") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Italian() As Boolean
            Get
                Return CType(Me("Italian"),Boolean)
            End Get
            Set
                Me("Italian") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Japanese() As Boolean
            Get
                Return CType(Me("Japanese"),Boolean)
            End Get
            Set
                Me("Japanese") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Korean() As Boolean
            Get
                Return CType(Me("Korean"),Boolean)
            End Get
            Set
                Me("Korean") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Norwegian() As Boolean
            Get
                Return CType(Me("Norwegian"),Boolean)
            End Get
            Set
                Me("Norwegian") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Polish() As Boolean
            Get
                Return CType(Me("Polish"),Boolean)
            End Get
            Set
                Me("Polish") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Portuguese() As Boolean
            Get
                Return CType(Me("Portuguese"),Boolean)
            End Get
            Set
                Me("Portuguese") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Romanian() As Boolean
            Get
                Return CType(Me("Romanian"),Boolean)
            End Get
            Set
                Me("Romanian") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Russian() As Boolean
            Get
                Return CType(Me("Russian"),Boolean)
            End Get
            Set
                Me("Russian") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Spanish() As Boolean
            Get
                Return CType(Me("Spanish"),Boolean)
            End Get
            Set
                Me("Spanish") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Swedish() As Boolean
            Get
                Return CType(Me("Swedish"),Boolean)
            End Get
            Set
                Me("Swedish") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Thai() As Boolean
            Get
                Return CType(Me("Thai"),Boolean)
            End Get
            Set
                Me("Thai") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Turkish() As Boolean
            Get
                Return CType(Me("Turkish"),Boolean)
            End Get
            Set
                Me("Turkish") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UKEnglish() As Boolean
            Get
                Return CType(Me("UKEnglish"),Boolean)
            End Get
            Set
                Me("UKEnglish") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Vietnamese() As Boolean
            Get
                Return CType(Me("Vietnamese"),Boolean)
            End Get
            Set
                Me("Vietnamese") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PlayBookIP() As String
            Get
                Return CType(Me("PlayBookIP"),String)
            End Get
            Set
                Me("PlayBookIP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RememberIP() As Boolean
            Get
                Return CType(Me("RememberIP"),Boolean)
            End Get
            Set
                Me("RememberIP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoAddBarFiles() As Boolean
            Get
                Return CType(Me("AutoAddBarFiles"),Boolean)
            End Get
            Set
                Me("AutoAddBarFiles") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BarFolder() As String
            Get
                Return CType(Me("BarFolder"),String)
            End Get
            Set
                Me("BarFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StartPlayBookTab() As Boolean
            Get
                Return CType(Me("StartPlayBookTab"),Boolean)
            End Get
            Set
                Me("StartPlayBookTab") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PlayBookPass() As String
            Get
                Return CType(Me("PlayBookPass"),String)
            End Get
            Set
                Me("PlayBookPass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RememberPass() As Boolean
            Get
                Return CType(Me("RememberPass"),Boolean)
            End Get
            Set
                Me("RememberPass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InstallBarOnDrag() As Boolean
            Get
                Return CType(Me("InstallBarOnDrag"),Boolean)
            End Get
            Set
                Me("InstallBarOnDrag") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InstallCODonDrag() As Boolean
            Get
                Return CType(Me("InstallCODonDrag"),Boolean)
            End Get
            Set
                Me("InstallCODonDrag") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LaunchBarAfterInstall() As Boolean
            Get
                Return CType(Me("LaunchBarAfterInstall"),Boolean)
            End Get
            Set
                Me("LaunchBarAfterInstall") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HideSystemApps() As Boolean
            Get
                Return CType(Me("HideSystemApps"),Boolean)
            End Get
            Set
                Me("HideSystemApps") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Croation() As Boolean
            Get
                Return CType(Me("Croation"),Boolean)
            End Get
            Set
                Me("Croation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PDFToGo() As Boolean
            Get
                Return CType(Me("PDFToGo"),Boolean)
            End Get
            Set
                Me("PDFToGo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Latin() As Boolean
            Get
                Return CType(Me("Latin"),Boolean)
            End Get
            Set
                Me("Latin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RememberSDKFolder() As Boolean
            Get
                Return CType(Me("RememberSDKFolder"),Boolean)
            End Get
            Set
                Me("RememberSDKFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RememberConversionFolder() As Boolean
            Get
                Return CType(Me("RememberConversionFolder"),Boolean)
            End Get
            Set
                Me("RememberConversionFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RememberSigningInfo() As Boolean
            Get
                Return CType(Me("RememberSigningInfo"),Boolean)
            End Get
            Set
                Me("RememberSigningInfo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SignConvertedAPK() As Boolean
            Get
                Return CType(Me("SignConvertedAPK"),Boolean)
            End Get
            Set
                Me("SignConvertedAPK") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AndroidSDK() As String
            Get
                Return CType(Me("AndroidSDK"),String)
            End Get
            Set
                Me("AndroidSDK") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property APKSaveTo() As String
            Get
                Return CType(Me("APKSaveTo"),String)
            End Get
            Set
                Me("APKSaveTo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property KeystoreFile() As String
            Get
                Return CType(Me("KeystoreFile"),String)
            End Get
            Set
                Me("KeystoreFile") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property KeystorePass() As String
            Get
                Return CType(Me("KeystorePass"),String)
            End Get
            Set
                Me("KeystorePass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CSKPass() As String
            Get
                Return CType(Me("CSKPass"),String)
            End Get
            Set
                Me("CSKPass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OpenOTAFolder() As Boolean
            Get
                Return CType(Me("OpenOTAFolder"),Boolean)
            End Get
            Set
                Me("OpenOTAFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Convert2Alx() As Boolean
            Get
                Return CType(Me("Convert2Alx"),Boolean)
            End Get
            Set
                Me("Convert2Alx") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InstallConverted() As Boolean
            Get
                Return CType(Me("InstallConverted"),Boolean)
            End Get
            Set
                Me("InstallConverted") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Emoji() As Boolean
            Get
                Return CType(Me("Emoji"),Boolean)
            End Get
            Set
                Me("Emoji") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BBMMusic() As Boolean
            Get
                Return CType(Me("BBMMusic"),Boolean)
            End Get
            Set
                Me("BBMMusic") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Wikitude() As Boolean
            Get
                Return CType(Me("Wikitude"),Boolean)
            End Get
            Set
                Me("Wikitude") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Plans() As Boolean
            Get
                Return CType(Me("Plans"),Boolean)
            End Get
            Set
                Me("Plans") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DeviceAnalyzer() As Boolean
            Get
                Return CType(Me("DeviceAnalyzer"),Boolean)
            End Get
            Set
                Me("DeviceAnalyzer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TMONameID() As Boolean
            Get
                Return CType(Me("TMONameID"),Boolean)
            End Get
            Set
                Me("TMONameID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VZWNameID() As Boolean
            Get
                Return CType(Me("VZWNameID"),Boolean)
            End Get
            Set
                Me("VZWNameID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MobileConf() As Boolean
            Get
                Return CType(Me("MobileConf"),Boolean)
            End Get
            Set
                Me("MobileConf") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.IxveRen.My.MySettings
            Get
                Return Global.IxveRen.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
