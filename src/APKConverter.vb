''' <summary>
''' Lists the Android .apk files that were added on the PlayBook tab, for the PlayBook whose IP and
''' password the main form hands in.
''' </summary>
Public Class APKConverter
    Inherits System.Windows.Forms.Form

    Friend WithEvents FilesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FileBox As System.Windows.Forms.ListBox
    Friend WithEvents DragAPK As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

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
        Me.DragAPK.Location = New System.Drawing.Point(6, 100)
        Me.DragAPK.Name = "DragAPK"
        Me.DragAPK.Size = New System.Drawing.Size(448, 20)
        Me.DragAPK.TabIndex = 1
        Me.DragAPK.Text = "Add .APK files on the PlayBook tab"
        Me.DragAPK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FileBox
        '
        Me.FileBox.Location = New System.Drawing.Point(6, 19)
        Me.FileBox.Name = "FileBox"
        Me.FileBox.Size = New System.Drawing.Size(448, 186)
        Me.FileBox.TabIndex = 0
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
        Me.ClientSize = New System.Drawing.Size(484, 262)
        Me.Controls.Add(Me.FilesGroupBox)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "APKConverter"
        Me.Text = "APK Files"
        Me.FilesGroupBox.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
