<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal message boxes and file dialogs that a handler opens: it records each message
''' box's text and presses the answer queued for it (OK when none is queued). A file or folder
''' dialog is answered as a user would: PickFiles types the names and presses Open, PressOK presses OK.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly Answers As New Queue(Of Func(Of Form, DialogResult))
    Private WithEvents Ticker As New Timer With {.Interval = 30}
    Private ReadOnly Answered As New HashSet(Of Form)

    Sub New(ParamArray Results As DialogResult())
        For Each Result As DialogResult In Results
            Dim R As DialogResult = Result
            Answers.Enqueue(Function(f) R)
        Next
        Ticker.Start()
    End Sub

    Sub Enqueue(ByVal Answer As Func(Of Form, DialogResult))
        Answers.Enqueue(Answer)
    End Sub

    Shared Function PressOK(ByVal Dialog As Form) As DialogResult
        Press(Dialog, "OK")
        Return DialogResult.None
    End Function

    Shared Function PickFiles(ByVal ParamArray Files As String()) As Func(Of Form, DialogResult)
        Return Function(Dialog)
                   Dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = String.Join(" ", Files.Select(Function(f) """" & f & """"))
                   Press(Dialog, "Open")
                   Return DialogResult.None
               End Function
    End Function

    Private Shared Sub Press(ByVal Dialog As Form, ByVal Caption As String)
        Dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = Caption).PerformClick()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        Dim Open As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
        Answered.RemoveWhere(Function(f) Not Open.Contains(f))
        For Each Dialog As Form In Open
            If Not Answered.Add(Dialog) Then Continue For
            Dim TextField = Dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If TextField IsNot Nothing Then Texts.Add(CStr(TextField.GetValue(Dialog)))
            Dim Result As DialogResult = If(Answers.Count > 0, Answers.Dequeue()(Dialog), DialogResult.OK)
            If Result <> DialogResult.None Then Dialog.DialogResult = Result
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
        Ticker.Dispose()
    End Sub
End Class

Friend Module Helpers
    ''' <summary>The program's own start: My.MyApplication makes its main form.</summary>
    Function StartForm() As IxveRen.Form1
        Dim App As New IxveRen.My.MyApplication()
        App.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(App, Nothing)
        Dim Main As IxveRen.Form1 = CType(App.GetType().GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(App), IxveRen.Form1)
        Main.Show()
        Application.DoEvents()
        Return Main
    End Function

    ''' <summary>Pumps messages until Done is true, for at most 30 seconds.</summary>
    Sub WaitFor(ByVal Done As Func(Of Boolean))
        Dim Limit As Date = Date.Now.AddSeconds(30)
        While Not Done() AndAlso Date.Now < Limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Application.DoEvents()
        Assert.True(Done(), "timed out")
    End Sub

    ''' <summary>Runs Action and waits until Worker's RunWorkerCompleted has run.</summary>
    Sub Completes(ByVal Worker As ComponentModel.BackgroundWorker, ByVal Action As Action)
        Dim Done As Boolean = False
        Dim Handler As ComponentModel.RunWorkerCompletedEventHandler = Sub(s, e) Done = True
        AddHandler Worker.RunWorkerCompleted, Handler
        Action()
        WaitFor(Function() Done)
        RemoveHandler Worker.RunWorkerCompleted, Handler
    End Sub

    ''' <summary>A new empty folder under the temporary folder.</summary>
    Function NewFolder() As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "ixveren-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Return Folder
    End Function

    ''' <summary>The event a drop of Files on a control raises.</summary>
    Function Drop(ByVal Files As String()) As DragEventArgs
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, Files), 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
    End Function

    ''' <summary>
    ''' Collects what is written to Main's status line (its text) and to the Watched controls (their
    ''' names) from another thread than the window's. Empty means every write went through Invoke.
    ''' </summary>
    Function OffThreadWrites(ByVal Main As IxveRen.Form1, ParamArray Watched As Control()) As List(Of String)
        Dim Writes As New List(Of String)
        AddHandler Main.ToolStripStatusLabel1.TextChanged, Sub() If Main.InvokeRequired Then Writes.Add(Main.ToolStripStatusLabel1.Text)
        For Each Box As Control In Watched
            AddHandler Box.TextChanged, Sub() If Main.InvokeRequired Then Writes.Add(Box.Name)
        Next
        Return Writes
    End Function
End Module

''' <summary>
''' A test's own world: a temporary folder as the current folder, a Windows drive (SystemDrive) in
''' it, the phone's and the tablet's state folders and the stand-ins' launch log, and fresh settings.
''' </summary>
Friend Class World
    Public ReadOnly Root As String = NewFolder()
    Public ReadOnly Drive As String = Path.Combine(Root, "drive")
    Public ReadOnly Phone As String = Path.Combine(Root, "phone")
    Public ReadOnly Tablet As String = Path.Combine(Root, "tablet")
    Public ReadOnly LaunchLog As String = Path.Combine(Root, "launches.log")
    ''' <summary>The web stand-in's data folder; reading it starts the stand-in before any request.</summary>
    Public ReadOnly WebData As String = WebStandIn.Data
    Public Const Rim As String = "Program Files/Common Files/Research In Motion/"

    Sub New()
        Directory.CreateDirectory(Path.Combine(Phone, "modules"))
        Directory.CreateDirectory(Path.Combine(Drive, Rim, "Shared/Loader Files"))
        Environment.CurrentDirectory = Root
        Environment.SetEnvironmentVariable("SystemDrive", Drive)
        Environment.SetEnvironmentVariable("JAVALOADER_STATE", Phone)
        Environment.SetEnvironmentVariable("PLAYBOOK_STATE", Tablet)
        Environment.SetEnvironmentVariable("STANDIN_LOG", LaunchLog)
        IxveRen.My.MySettings.Default.Reset()
    End Sub

    ''' <summary>Writes a file under the world, making its folders.</summary>
    Function Put(ByVal RelativePath As String, Optional ByVal Content As String = "x") As String
        Dim FullName As String = Path.Combine(Root, RelativePath)
        Directory.CreateDirectory(Path.GetDirectoryName(FullName))
        File.WriteAllText(FullName, Content)
        Return FullName
    End Function

    ''' <summary>Places the launch-recording stand-in at a path of the world.</summary>
    Sub PlaceProgram(ByVal RelativePath As String)
        Dim Explorer As String = Environment.GetEnvironmentVariable("PATH").Split(":"c).Select(Function(d) Path.Combine(d, "explorer")).First(Function(f) File.Exists(f))
        Dim Target As String = Put(RelativePath, File.ReadAllText(Explorer).Replace("""explorer""", """" & Path.GetFileName(RelativePath) & """"))
        Process.Start("chmod", "+x """ & Target & """").WaitForExit()
    End Sub

    Function Launches() As String
        Return If(File.Exists(LaunchLog), File.ReadAllText(LaunchLog), "")
    End Function
End Class

''' <summary>
''' The web stand-in, started once for the whole run with http_proxy pointing at it; each test
''' writes the files it needs under Data.
''' </summary>
Friend Module WebStandIn
    Public ReadOnly Data As String = StartWeb()

    Private Function StartWeb() As String
        Dim Folder As String = NewFolder()
        Dim Port As Integer = 20000 + New Random().Next(20000)
        Dim Server As Process = Process.Start(New ProcessStartInfo("web", Port & " """ & Folder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Server.StandardOutput.ReadLine()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Server.Kill()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & Port)
        Return Folder
    End Function

    Sub Serve(ByVal HostAndPath As String, ByVal Content As String)
        Dim FullName As String = Path.Combine(Data, HostAndPath)
        Directory.CreateDirectory(Path.GetDirectoryName(FullName))
        File.WriteAllText(FullName, Content)
    End Sub
End Module
