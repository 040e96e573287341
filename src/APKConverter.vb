''' <summary>
''' Lists the Android .apk files that were added on the PlayBook tab or dropped here, and installs
''' them on the PlayBook whose IP and password the main form hands in.
''' </summary>
Public Class APKConverter
    Inherits System.Windows.Forms.Form

    Friend WithEvents FilesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FileBox As System.Windows.Forms.ListBox
    Friend WithEvents DragAPK As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents InstallAPKs As System.Windows.Forms.Button

    Public Property PlayBookIPText As String
    Public Property PlayBookPassText As String

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FilesGroupBox = New System.Windows.Forms.GroupBox()
        Me.DragAPK = New System.Windows.Forms.Label()
        Me.FileBox = New System.Windows.Forms.ListBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.InstallAPKs = New System.Windows.Forms.Button()
        Me.FilesGroupBox.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FilesGroupBox
        '
        Me.FilesGroupBox.Controls.Add(Me.DragAPK)
        Me.FilesGroupBox.Controls.Add(Me.FileBox)
        Me.FilesGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.FilesGroupBox.Name = "FilesGroupBox"
        Me.FilesGroupBox.Size = New System.Drawing.Size(460, 220)
        Me.FilesGroupBox.TabIndex = 0
        Me.FilesGroupBox.TabStop = False
        Me.FilesGroupBox.Text = "Files:"
        '
        'DragAPK
        '
        Me.DragAPK.AllowDrop = True
        Me.DragAPK.Location = New System.Drawing.Point(6, 100)
        Me.DragAPK.Name = "DragAPK"
        Me.DragAPK.Size = New System.Drawing.Size(448, 20)
        Me.DragAPK.TabIndex = 1
        Me.DragAPK.Text = "Drag and drop .APK files here"
        Me.DragAPK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FileBox
        '
        Me.FileBox.AllowDrop = True
        Me.FileBox.Location = New System.Drawing.Point(6, 19)
        Me.FileBox.Name = "FileBox"
        Me.FileBox.Size = New System.Drawing.Size(448, 186)
        Me.FileBox.TabIndex = 0
        '
        'InstallAPKs
        '
        Me.InstallAPKs.Location = New System.Drawing.Point(12, 238)
        Me.InstallAPKs.Name = "InstallAPKs"
        Me.InstallAPKs.Size = New System.Drawing.Size(460, 26)
        Me.InstallAPKs.TabIndex = 2
        Me.InstallAPKs.Text = "Install to PlayBook"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.TabIndex = 1
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        '
        'APKConverter
        '
        Me.ClientSize = New System.Drawing.Size(484, 292)
        Me.Controls.Add(Me.FilesGroupBox)
        Me.Controls.Add(Me.InstallAPKs)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "APKConverter"
        Me.Text = "APK Files"
        Me.FilesGroupBox.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>
    ''' Shared by the list and the hint label, which sits over the middle of the list, so a drop
    ''' works on either; only file lists get an effect, so other data cannot be dropped.
    ''' </summary>
    Private Sub APKFiles_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles FileBox.DragEnter, DragAPK.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' Lists dropped .apk files the way the PlayBook tab's Add Files does; other files are refused.
    ''' </summary>
    Private Sub APKFiles_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles FileBox.DragDrop, DragAPK.DragDrop
        Dim Dropped As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
        ' EndsWith is case-sensitive, so "App.APK" is refused as well, and one wrong file refuses
        ' the whole batch with nothing listed.
        If Dropped.Any(Function(f) Not f.EndsWith(".apk")) Then
            ToolStripStatusLabel1.Text = "Only .APK files can be added."
            MsgBox("Only .APK files can be added.")
            Return
        End If
        DragAPK.Hide()
        ' Full paths are appended as dropped, after any earlier drops, with duplicates kept.
        FileBox.Items.AddRange(Dropped)
        ' Counts every listed row, e.g. 2 earlier files plus 3 dropped gives "Files (5):".
        FilesGroupBox.Text = "Files (" & FileBox.Items.Count & "):"
        ToolStripStatusLabel1.Text = "Files added..."
    End Sub

    ''' <summary>
    ''' Installs every listed .apk through the main form's .apk install (adb) at the IP handed in,
    ''' and shows its result here.
    ''' </summary>
    Private Sub InstallAPKs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallAPKs.Click
        ToolStripStatusLabel1.Text = "Installing .APKs..."
        Form1.APKInstall(Nothing, FileBox.Items.Cast(Of String)().ToList(), PlayBookIPText)
        ' Whatever the main form's status label holds after the install call returns is copied
        ' here as the result.
        ToolStripStatusLabel1.Text = Form1.ToolStripStatusLabel1.Text
    End Sub
End Class
