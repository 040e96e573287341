''' <summary>
''' Shows the raw output of the PlayBook tools and the phone's event log. Closing the window only
''' hides it, so the text stays for the next time, and unticks DisplayEventLog on the main form.
''' </summary>
Public Class EventLogs
    Inherits System.Windows.Forms.Form

    Friend WithEvents EventLogBox As System.Windows.Forms.RichTextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.EventLogBox = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'EventLogBox
        '
        Me.EventLogBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EventLogBox.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EventLogBox.Name = "EventLogBox"
        Me.EventLogBox.ReadOnly = True
        Me.EventLogBox.TabIndex = 0
        Me.EventLogBox.Text = ""
        '
        'EventLogs
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.EventLogBox)
        Me.Name = "EventLogs"
        Me.Text = "Event Logs"
        Me.ResumeLayout(False)
    End Sub

    Private Sub EventLogs_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
            Form1.DisplayEventLog.Checked = False
        End If
    End Sub
End Class
