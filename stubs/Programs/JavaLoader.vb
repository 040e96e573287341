' Stand-in for RIM's JavaLoader.exe and the BlackBerry phone on USB behind it. The phone lives in
' the folder JAVALOADER_STATE names (default: javaloader-phone in the temporary folder):
'   device.txt     PIN=, OS=, Password= (empty: none asked), Time=, FreeMemory= (MB)
'   modules\       the installed modules as <name>.cod; versions.txt holds name=version
'   eventlog.txt   the event log;  calls.log  every call (arguments, folder, exit code)
'   disconnected   when present, the phone is unplugged
' Called as JavaLoader.exe [-u] "-w<password>" <verb> ...
Module JavaLoader
    Private State As String
    Private Device As Dictionary(Of String, String)

    Function Run(ByVal Args As String()) As Integer
        State = StateFolder("JAVALOADER_STATE", "javaloader-phone")
        Dim Code As Integer = Execute(Args)
        File.AppendAllText(Path.Combine(State, "calls.log"), String.Join(" ", Args) & " | " & Environment.CurrentDirectory & " | " & Code & Environment.NewLine)
        Return Code
    End Function

    Private Function Fail(ByVal Message As String) As Integer
        Say("Error: " & Message)
        Return 1
    End Function

    Private Function Execute(ByVal Args As String()) As Integer
        Dim Password As String = Nothing
        Dim Rest As New List(Of String)
        For Each Arg As String In Args
            ' The -u switch, which makes JavaLoader use a USB connection rather than a serial
            ' port, is ignored here, so a call with or without it gets the same answer.
            If Arg = "-u" Then
            ElseIf Arg.StartsWith("-w") AndAlso Password Is Nothing AndAlso Rest.Count = 0 Then
                Password = Arg.Substring(2)
            Else
                Rest.Add(Arg)
            End If
        Next
        If Rest.Count = 0 Then Return Usage()
        Device = ReadValues(Path.Combine(State, "device.txt"), "PIN", "2100000A", "OS", "5.0.0.1030", "Password", "", "FreeMemory", "12")
        If File.Exists(Path.Combine(State, "disconnected")) Then Return Fail("No device connected.")
        If Device("Password") <> "" AndAlso Password <> Device("Password") Then Return Fail("Invalid password.")
        Dim Modules As String = Path.Combine(State, "modules")
        Directory.CreateDirectory(Modules)
        Dim Versions As Dictionary(Of String, String) = ReadValues(Path.Combine(Modules, "versions.txt"))
        Dim Names As List(Of String) = Rest.Skip(1).Where(Function(a) a <> "-f").Select(Function(a) If(a.EndsWith(".cod", StringComparison.OrdinalIgnoreCase), a.Substring(0, a.Length - 4), a)).ToList()
        Select Case Rest(0).ToLowerInvariant()
            Case "dir"
                For Each Cod As String In Directory.GetFiles(Modules, "*.cod").OrderBy(Function(f) f)
                    Dim Name As String = Path.GetFileNameWithoutExtension(Cod)
                    ' A module with no line in versions.txt is listed with the fixed version
                    ' 1.0.0, and the size is that of the file in the modules folder, not values
                    ' read from the module.
                    Say(Name & " " & If(Versions.ContainsKey(Name), Versions(Name), "1.0.0") & " " & New FileInfo(Cod).Length)
                Next
            Case "deviceinfo"
                Say("PIN: 0x" & Device("PIN"))
                Say("OS Version: " & Device("OS"))
            Case "load"
                For Each FileName As String In Rest.Skip(1)
                    If Not File.Exists(FileName) Then Return Fail("File not found: " & FileName)
                    File.Copy(FileName, Path.Combine(Modules, Path.GetFileName(FileName)), True)
                    Say("Loading " & Path.GetFileName(FileName) & " ... done")
                Next
            Case "save"
                For Each Name As String In Names
                    If Not File.Exists(Path.Combine(Modules, Name & ".cod")) Then Return Fail("Module not found: " & Name)
                    File.Copy(Path.Combine(Modules, Name & ".cod"), Path.Combine(Environment.CurrentDirectory, Name & ".cod"), True)
                    Say("Saving " & Name & ".cod ... done")
                Next
            Case "erase"
                Dim Missing As String = ""
                For Each Name As String In Names
                    If File.Exists(Path.Combine(Modules, Name & ".cod")) Then File.Delete(Path.Combine(Modules, Name & ".cod")) Else Missing &= " " & Name
                Next
                If Missing <> "" Then Return Fail("Module not found:" & Missing)
                Say("Erase complete")
            Case "eventlog"
                If File.Exists(Path.Combine(State, "eventlog.txt")) Then Say(File.ReadAllText(Path.Combine(State, "eventlog.txt")).TrimEnd())
            Case "cleareventlog"
                File.WriteAllText(Path.Combine(State, "eventlog.txt"), "")
                Say("Event log cleared")
            Case "screenshot"
                If Rest.Count < 2 Then Return Usage()
                WriteScreenshot(Rest(1))
                Say("Screenshot saved to " & Rest(1))
            Case "wipe", "resettofactory"
                For Each Cod As String In Directory.GetFiles(Modules, "*.cod")
                    If Not Path.GetFileName(Cod).StartsWith("net_rim_") Then File.Delete(Cod)
                Next
                File.WriteAllText(Path.Combine(State, "eventlog.txt"), "")
                If Rest(0).ToLowerInvariant() = "resettofactory" Then Device("Password") = ""
                SaveDevice()
                Say(Rest(0) & " complete")
            Case "settime"
                Device("Time") = If(Rest.Count > 1, String.Join(" ", Rest.Skip(1)), Date.Now.ToString("yyyy-MM-dd HH:mm:ss"))
                SaveDevice()
                Say("Time set to " & Device("Time"))
            Case "gc"
                Dim Wanted As Integer = If(Rest.Count > 1, CInt(Rest(1)), 0)
                Device("FreeMemory") = (CInt(Device("FreeMemory")) + Wanted).ToString()
                SaveDevice()
                Say("Free memory: " & Device("FreeMemory") & " MB")
            Case Else
                Return Usage()
        End Select
        Return 0
    End Function

    Private Sub SaveDevice()
        File.WriteAllLines(Path.Combine(State, "device.txt"), Device.Select(Function(p) p.Key & "=" & p.Value))
    End Sub

    Private Function Usage() As Integer
        Say("Usage: JavaLoader [-u] [-w<password>] dir | deviceinfo | load <files> | save <modules> | erase [-f] <modules> | eventlog | cleareventlog | screenshot <file.bmp> | wipe | resettofactory | settime | gc <MB>")
        Return 1
    End Function

    ''' <summary>A 4 x 4 24-bit BMP of the phone's grey screen.</summary>
    Private Sub WriteScreenshot(ByVal FileName As String)
        Using Writer As New BinaryWriter(File.Create(FileName))
            Writer.Write("BM".ToCharArray()) : Writer.Write(54 + 48) : Writer.Write(0) : Writer.Write(54)
            Writer.Write(40) : Writer.Write(4) : Writer.Write(4) : Writer.Write(CShort(1)) : Writer.Write(CShort(24))
            Writer.Write(0) : Writer.Write(48) : Writer.Write(2835) : Writer.Write(2835) : Writer.Write(0) : Writer.Write(0)
            Writer.Write(Enumerable.Repeat(CByte(128), 48).ToArray())
        End Using
    End Sub
End Module
