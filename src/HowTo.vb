''' <summary>
''' Short help, one page for each main tab of the tool in the order of Form1's tabs without Start.
''' </summary>
Public Class HowTo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The tab control fills the whole form, and all of its pages are built in InitializeComponent
    ''' from the rows of Pages.
    ''' </summary>
    Friend WithEvents HowToTabs As System.Windows.Forms.TabControl

    ''' <summary>
    ''' Each row is {tab title, help text}, and InitializeComponent adds one tab page per row in row
    ''' order, so adding or moving a row adds or moves a tab; each text sits in a docked, padded
    ''' Label that wraps to the form's width.
    ''' </summary>
    Private Shared ReadOnly Pages As String(,) = { _
        {"Shrink-A-OS", "Choose your OS folder at the top, tick what you want removed and press Shrink My OS!. The files are moved into Java\RemovedFiles; Put It Back! returns them. Launch the Application Loader to install the smaller OS."}, _
        {"Create-A-JAD", "Drop or add your .cod files, fill in the name, description, version, vendor and file name, choose a file type and a folder, then press Create."}, _
        {"OTA Downloader", "Paste an OTA link ending in .jad, choose a folder and press Download. Tick Convert to .alx to get a desktop installer as well."}, _
        {"Build-A-Hybrid", "Choose your OS folder, pick a version for each group you want swapped and press Build. Restore Java puts the original files back."}, _
        {"Install-A-Hybrid", "Connect your phone with its password, then press Install Hybrid to load the built files onto it."}, _
        {"Phone Tools", "Connect your phone with its password. Read, save, install and remove modules, read or clear the event log, take a screenshot and more."}, _
        {"PlayBook", "Enable Development Mode on your PlayBook, enter its IP and password, add .bar or .apk files, tick them and press Install."}, _
        {"Other", "Read the latest tweets, shorten a link and launch the BlackBerry programs installed on this computer."}}

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.HowToTabs = New System.Windows.Forms.TabControl()
        Me.SuspendLayout()
        For i As Integer = 0 To Pages.GetUpperBound(0)
            Dim page As New System.Windows.Forms.TabPage(Pages(i, 0))
            Dim text As New System.Windows.Forms.Label()
            text.Dock = System.Windows.Forms.DockStyle.Fill
            text.Padding = New System.Windows.Forms.Padding(8)
            text.Text = Pages(i, 1)
            page.Controls.Add(text)
            Me.HowToTabs.TabPages.Add(page)
        Next
        Me.HowToTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HowToTabs.Name = "HowToTabs"
        Me.ClientSize = New System.Drawing.Size(560, 220)
        Me.Controls.Add(Me.HowToTabs)
        Me.Name = "HowTo"
        Me.Text = "How To"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' A close by the user is cancelled and the form only hidden, so the same instance and its
    ''' selected tab remain for the next Show; any other close reason, such as Application.Exit or a
    ''' Windows shutdown, closes the form for real.
    ''' </summary>
    Private Sub HowTo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub
End Class
