' Stand-in for Windows Explorer and for the Windows programs the tool launches (RIM's Application
' Loader, BlackBerry Desktop Manager, BBSAK, BBMCP ...): each start is recorded, with its
' arguments, as one line "<name> <arguments>" in the file named by STANDIN_LOG.
Module Launched
    Function Run(ByVal Name As String, ByVal Args As String()) As Integer
        Dim LogFile As String = Environment.GetEnvironmentVariable("STANDIN_LOG")
        If String.IsNullOrEmpty(LogFile) Then LogFile = Path.Combine(Path.GetTempPath(), "standin-launches.log")
        File.AppendAllText(LogFile, Name & " " & String.Join(" ", Args) & Environment.NewLine)
        Return 0
    End Function
End Module
