' Stand-in for the Windows Script Host COM library (IWshRuntimeLibrary), which Linux does not have.
' Only what CreateShortcut_Click uses: WshShellClass.CreateShortcut(path), IWshShortcut.TargetPath
' and Save(). Save writes a small shortcut file at exactly the path it was given.
Public Interface IWshShortcut
    Property TargetPath As String
    Sub Save()
End Interface

Public Class WshShellClass
    Public Function CreateShortcut(ByVal PathLink As String) As Object
        Return New WshShortcut(PathLink)
    End Function
End Class

Friend Class WshShortcut
    Implements IWshShortcut

    Private ReadOnly FullName As String

    Public Sub New(ByVal PathLink As String)
        FullName = PathLink
    End Sub

    Public Property TargetPath As String Implements IWshShortcut.TargetPath

    Public Sub Save() Implements IWshShortcut.Save
        System.IO.File.WriteAllText(FullName, "[InternetShortcut]" & vbCrLf & "URL=file:///" & TargetPath & vbCrLf)
    End Sub
End Class
