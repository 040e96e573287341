' One program for all the stand-ins of stubs/: its first argument, put there by the small start
' scripts that stubs/setup.sh writes, says which one it plays (JavaLoader.exe, java.exe, cmd, adb,
' explorer, web, or any launched Windows program).
Module Program
    Function Main(ByVal AllArgs As String()) As Integer
        Dim Name As String = Path.GetFileNameWithoutExtension(AllArgs(0)).ToLowerInvariant()
        Dim Args As String() = AllArgs.Skip(1).ToArray()
        Select Case Name
            Case "javaloader" : Return JavaLoader.Run(Args)
            Case "java" : Return PlayBook.Run(Args)
            Case "adb" : Return Adb.Run(Args)
            Case "cmd" : Return Cmd.Run()
            Case "web" : Return Web.Run(Args)
            Case Else : Return Launched.Run(AllArgs(0), Args)
        End Select
    End Function

    ''' <summary>The folder an environment variable names, or one under the temporary folder.</summary>
    Function StateFolder(ByVal Variable As String, ByVal DefaultName As String) As String
        Dim Folder As String = Environment.GetEnvironmentVariable(Variable)
        If String.IsNullOrEmpty(Folder) Then Folder = Path.Combine(Path.GetTempPath(), DefaultName)
        Directory.CreateDirectory(Folder)
        Return Folder
    End Function

    ''' <summary>Reads "key=value" lines; a missing file gives the defaults.</summary>
    Function ReadValues(ByVal FileName As String, ByVal ParamArray Defaults As String()) As Dictionary(Of String, String)
        Dim Values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For i As Integer = 0 To Defaults.Length - 2 Step 2
            Values(Defaults(i)) = Defaults(i + 1)
        Next
        If File.Exists(FileName) Then
            For Each Line As String In File.ReadAllLines(FileName)
                Dim At As Integer = Line.IndexOf("="c)
                If At > 0 Then Values(Line.Substring(0, At).Trim()) = Line.Substring(At + 1).Trim()
            Next
        End If
        Return Values
    End Function

    ''' <summary>Prints a line; a parent that closed the pipe already is no error.</summary>
    Sub Say(ByVal Text As String)
        Try
            Console.WriteLine(Text)
        Catch ex As IOException
        End Try
    End Sub

    ''' <summary>Splits a command line by the Windows rules for quotes and backslashes.</summary>
    Function SplitCommandLine(ByVal Line As String) As String()
        Dim Result As New List(Of String)
        Dim Current As New Text.StringBuilder()
        Dim InQuotes As Boolean = False, HasArg As Boolean = False
        Dim i As Integer = 0
        While i < Line.Length
            Dim c As Char = Line(i)
            If c = "\"c Then
                Dim Count As Integer = 0
                While i < Line.Length AndAlso Line(i) = "\"c
                    Count += 1 : i += 1
                End While
                If i < Line.Length AndAlso Line(i) = """"c Then
                    Current.Append("\"c, Count \ 2)
                    If Count Mod 2 = 1 Then Current.Append(""""c) : i += 1
                Else
                    Current.Append("\"c, Count)
                End If
                HasArg = True
                Continue While
            ElseIf c = """"c Then
                InQuotes = Not InQuotes : HasArg = True
            ElseIf (c = " "c Or c = vbTab) AndAlso Not InQuotes Then
                If HasArg Then Result.Add(Current.ToString())
                Current.Clear() : HasArg = False
            Else
                Current.Append(c) : HasArg = True
            End If
            i += 1
        End While
        If HasArg Then Result.Add(Current.ToString())
        Return Result.ToArray()
    End Function
End Module
