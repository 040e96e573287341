' Stand-in for java.exe running RIM's BarDeploy.jar, and for the PlayBook tablet it talks to. The
' tablet lives in the folder PLAYBOOK_STATE names (default: playbook-tablet in the temporary folder):
'   tablet.txt   IP=, Password=, DevMode=true|false, PIN=, OS=
'   apps\        one file a installed app, holding its "name::...,vendor::..." record
' Called as java.exe -Xmx512M -jar lib\BarDeploy.jar <action> -device <ip> -password <pw> [<file>]
Module PlayBook
    Function Tablet() As Dictionary(Of String, String)
        Return ReadValues(Path.Combine(StateFolder("PLAYBOOK_STATE", "playbook-tablet"), "tablet.txt"), "IP", "127.0.0.1", "Password", "playbook", "DevMode", "true", "PIN", "2a3b4c5d", "OS", "2.0.0.7971")
    End Function

    Function AppsFolder() As String
        Dim Folder As String = Path.Combine(StateFolder("PLAYBOOK_STATE", "playbook-tablet"), "apps")
        Directory.CreateDirectory(Folder)
        Return Folder
    End Function

    ''' <summary>
    ''' Records an installed app under its name, with the vendor and version its manifest gives;
    ''' Source says where it came from.
    ''' </summary>
    Sub AddApp(ByVal Name As String, ByVal FileName As String, ByVal Source As String)
        Dim Vendor As String = If(ManifestValue(FileName, "Package-Author"), Name)
        Dim Version As String = If(ManifestValue(FileName, "Package-Version"), "1.0.0")
        File.WriteAllText(Path.Combine(AppsFolder(), Name), "name::" & Name & ",vendor::" & Vendor & ",version::" & Version & ",size::" & New FileInfo(FileName).Length & ",source::" & Source)
    End Sub

    Function Run(ByVal Args As String()) As Integer
        Dim Jar As Integer = Array.FindIndex(Args, Function(a) a.EndsWith("BarDeploy.jar", StringComparison.OrdinalIgnoreCase))
        ' Only an argument ending in BarDeploy.jar is looked for; the jar file itself is never
        ' opened, whereas java prints this error when the named jar cannot be read.
        If Jar < 0 Then
            Say("Error: Unable to access jarfile")
            Return 1
        End If
        Dim Actions As New List(Of String)
        Dim Device As String = "", Password As String = "", Target As String = Nothing
        Dim i As Integer = Jar + 1
        While i < Args.Length
            If Args(i) = "-device" AndAlso i + 1 < Args.Length Then
                Device = Args(i + 1) : i += 1
            ElseIf Args(i) = "-password" AndAlso i + 1 < Args.Length Then
                Password = Args(i + 1) : i += 1
            ElseIf Args(i).StartsWith("-") Then
                Actions.Add(Args(i))
            Else
                Target = Args(i)
            End If
            i += 1
        End While
        Dim Values As Dictionary(Of String, String) = Tablet()
        If Device <> Values("IP") Then
            Say("Error: Cannot connect to " & Device)
            Return 2
        End If
        If Password <> Values("Password") Then
            Say("Error: Authentication failed, wrong password")
            Return 2
        End If
        If Actions.Contains("-listDeviceInfo") Then
            Say("Sending Device Info request...")
            ' Apart from the OS, PIN and Development Mode taken from tablet.txt, these lines are
            ' fixed values that are the same for every tablet state.
            Say("hardwareid::0x06001a06")
            Say("scmbundle::" & Values("OS"))
            Say("devicepin::0x" & Values("PIN"))
            Say("deviceserialnumber::1234567890")
            Say("[n]dev_mode_enabled:b:" & Values("DevMode"))
            Say("[n]debug_token_installed:b:false")
            Say("air_version::2.7.1")
            Say("flash_version::10.3.1")
            Say("build_id::" & Values("OS"))
            Say("production_device:b:true")
            Return 0
        End If
        If Actions.Contains("-listInstalledApps") Then
            Say("Sending List Installed Apps request...")
            For Each App As String In Directory.GetFiles(AppsFolder()).OrderBy(Function(f) f)
                Say(File.ReadAllText(App))
            Next
            Return 0
        End If
        If Values("DevMode") <> "true" Then
            Say("Error: Device is not in the Development Mode. Switch to Development Mode from Security settings on the device.")
            Return 3
        End If
        If Target Is Nothing Then
            Say("Error: no package given")
            Return 1
        End If
        Dim Name As String = BarName(Target)
        If Actions.Contains("-installApp") Then
            If Not File.Exists(Target) Then
                Say("Error: file not found: " & Target)
                Return 1
            End If
            Say("Sending Install request...")
            AddApp(Name, Target, "developer")
            Say("result::success")
            If Actions.Contains("-launchApp") Then Say("Launching " & Name & "... result::success")
        ElseIf Actions.Contains("-uninstallApp") Then
            Say("Sending Uninstall request...")
            If File.Exists(Path.Combine(AppsFolder(), Name)) Then
                File.Delete(Path.Combine(AppsFolder(), Name))
                Say("result::success")
            Else
                Say("result::failure not installed")
            End If
        Else
            Say("Error: unknown action")
            Return 1
        End If
        Return 0
    End Function

    ''' <summary>The app name of a .bar: its manifest's Package-Name, else its file name.</summary>
    Function BarName(ByVal BarFile As String) As String
        Return If(ManifestValue(BarFile, "Package-Name"), Path.GetFileNameWithoutExtension(BarFile))
    End Function

    ''' <summary>A value of the package's META-INF/MANIFEST.MF, or Nothing.</summary>
    Function ManifestValue(ByVal BarFile As String, ByVal Key As String) As String
        Try
            Using Archive As IO.Compression.ZipArchive = IO.Compression.ZipFile.OpenRead(BarFile)
                Dim Manifest = Archive.GetEntry("META-INF/MANIFEST.MF")
                If Manifest IsNot Nothing Then
                    Using Reader As New StreamReader(Manifest.Open())
                        For Each Line As String In Reader.ReadToEnd().Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                            If Line.StartsWith(Key & ":") Then Return Line.Substring(Key.Length + 1).Trim()
                        Next
                    End Using
                End If
            End Using
        Catch ex As Exception
        End Try
        Return Nothing
    End Function
End Module

' Stand-in for Android's adb talking to the PlayBook's Android player: connect, root and install,
' which records the .apk as an app of the tablet above.
Module Adb
    Function Run(ByVal Args As String()) As Integer
        ' With no arguments this stub prints nothing and returns 1, whereas adb prints its help
        ' text.
        If Args.Length = 0 Then Return 1
        Select Case Args(0)
            Case "connect"
                Dim Ip As String = If(Args.Length > 1, Args(1).Split(":"c)(0), "")
                If Ip <> PlayBook.Tablet()("IP") Then
                    Say("unable to connect to " & If(Args.Length > 1, Args(1), ""))
                    Return 1
                End If
                Say("connected to " & Args(1))
            Case "root"
                Say("adbd is already running as root")
            Case "install"
                ' Args(1) is always taken as the package, so an option such as -r placed before
                ' the path, which adb install accepts, makes this fail.
                If Args.Length < 2 OrElse Not File.Exists(Args(1)) Then
                    Say("Failure [INSTALL_FAILED_INVALID_URI]")
                    Return 1
                End If
                PlayBook.AddApp(Path.GetFileNameWithoutExtension(Args(1)), Args(1), "android")
                Say("Success")
            Case Else
                Say("adb: unknown command " & Args(0))
                Return 1
        End Select
        Return 0
    End Function
End Module

' Stand-in for the Windows command shell: reads the lines Form1 writes on its standard input
' (@echo off, cd, set k="v" with %k%, java ..., adb ..., exit) and runs java and adb in place.
Module Cmd
    Function Run() As Integer
        Dim Variables As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Do
            Dim Line As String = Console.ReadLine()
            If Line Is Nothing Then Exit Do
            For Each Pair In Variables
                Line = Line.Replace("%" & Pair.Key & "%", Pair.Value)
            Next
            Line = Line.Trim()
            Dim Words As String() = SplitCommandLine(Line)
            If Words.Length = 0 Then Continue Do
            Select Case Words(0).ToLowerInvariant()
                ' Echo lines print nothing here, unlike the Windows shell, which writes the text
                ' after echo.
                Case "@echo", "echo"
                Case "exit"
                    Exit Do
                Case "cd"
                    Dim Folder As String = Line.Substring(2).Trim().Trim(""""c)
                    If Folder <> "" AndAlso Directory.Exists(Folder) Then Environment.CurrentDirectory = Folder
                Case "set"
                    Dim Pair As String = Line.Substring(4)
                    Dim At As Integer = Pair.IndexOf("="c)
                    If At > 0 Then Variables(Pair.Substring(0, At).Trim()) = Pair.Substring(At + 1)
                Case "java", "java.exe"
                    PlayBook.Run(Words.Skip(1).ToArray())
                Case "adb", "adb.exe"
                    Adb.Run(Words.Skip(1).ToArray())
                ' Only java and adb are run; any other program gets this message even where the
                ' Windows shell would find and start it.
                Case Else
                    Say("'" & Words(0) & "' is not recognized as an internal or external command.")
            End Select
        Loop
        Return 0
    End Function
End Module
