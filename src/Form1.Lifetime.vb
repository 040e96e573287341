' Holds the form's shared state (a web client, link and welcome strings, desktop and system-drive
' paths, and three delUpdate delegates bound to text-update methods), creates the designer
' controls when constructed and frees components on disposal.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Permissions
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents sellevik As CheckBox

    ''' <summary>
    ''' WithEvents lets methods handle this client's events through Handles clauses.
    ''' </summary>
    Private WithEvents WC As New WebClient
    Dim UpdateLink As String = "http://www.tool-downloads.example/downloads.php?do=file&id=727"
    Dim WelcomeText As String = "Welcome to DORNEZA Tool by teltetro / @sellevik"
    Dim DesktopFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
    ''' <summary>
    ''' A trailing backslash is appended, so a value such as "C:" becomes "C:\".
    ''' </summary>
    Dim SystemDrive As String = Environ("SystemDrive") & "\"
    Dim Installed As New delUpdate(AddressOf UpdateText)
    Dim APKInstalled As New delUpdate(AddressOf APKUpdateText)
    Dim Uninstalled As New delUpdate(AddressOf UnUpdateText)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally ensures base disposal runs even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
