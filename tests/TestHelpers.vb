<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal message boxes and file dialogs that a handler opens: it records each message
''' box's text and presses the answer queued for it (OK when none is queued). An answer may first
''' fill in the dialog object, as a user would pick a file.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly Answers As New Queue(Of Func(Of DialogResult))
    Private WithEvents Ticker As New Timer With {.Interval = 30}

    Sub New(ParamArray Results As DialogResult())
        For Each Result As DialogResult In Results
            Dim R As DialogResult = Result
            Answers.Enqueue(Function() R)
        Next
        Ticker.Start()
    End Sub

    Sub Enqueue(ByVal Answer As Func(Of DialogResult))
        Answers.Enqueue(Answer)
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not Dialog.Modal OrElse Dialog.DialogResult <> DialogResult.None Then Continue For
            Dim TextField = Dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If TextField IsNot Nothing Then Texts.Add(CStr(TextField.GetValue(Dialog)))
            Dialog.DialogResult = If(Answers.Count > 0, Answers.Dequeue()(), DialogResult.OK)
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

    ''' <summary>A new empty folder under the temporary folder.</summary>
    Function NewFolder() As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "ixveren-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Return Folder
    End Function
End Module
