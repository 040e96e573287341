Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Other tab"
    ''' <summary>
    ''' A click while the worker is still running is ignored, because calling RunWorkerAsync on a
    ''' busy worker would throw.
    ''' </summary>
    Private Sub ShowTweets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowTweets.Click
        If Not PullTweetWorker.IsBusy Then PullTweetWorker.RunWorkerAsync()
    End Sub

    Private Sub ShrinkLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShrinkLink.Click
        ' The hint text counts as empty input, since it is what the box shows before the user
        ' types.
        If UrlShrinkText.Text = "" OrElse UrlShrinkText.Text = "Enter your URL to shorten here..." Then
            Refuse("Enter the link you would like to shorten.")
        ElseIf Shortener.SelectedItem Is Nothing Then
            Refuse("Choose a URL shortening service.")
        ElseIf Not URLShortenWorker.IsBusy Then
            ' "Custom Name" is the hint text, so it becomes an empty keyword, and DoWork then
            ' leaves the keyword parameter off.
            Dim Custom As String = If(CustomURL.Text = "Custom Name", "", CustomURL.Text)
            ' The values are read here on the UI thread and passed as an array: index 0 is the
            ' service host, 1 the long URL and 2 the keyword.
            URLShortenWorker.RunWorkerAsync({Shortener.SelectedItem.ToString(), UrlShrinkText.Text, Custom})
        End If
    End Sub

    ''' <summary>
    ''' Asks the chosen service, in the YOURLS API form, for the short link.
    ''' </summary>
    Private Sub URLShortenWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles URLShortenWorker.DoWork
        Dim Request As String() = e.Argument
        ' EscapeDataString keeps characters such as "&" or "?" in the long URL from ending the url
        ' parameter early, so "a b&c" is sent as "a%20b%26c".
        Dim Address As String = "http://" & Request(0) & "/yourls-api.php?action=shorturl&format=simple&url=" & Uri.EscapeDataString(Request(1))
        If Request(2) <> "" Then Address &= "&keyword=" & Uri.EscapeDataString(Request(2))
        Using Client As New Net.WebClient()
            Try
                ' With format=simple the body is the short link alone, and Trim drops the trailing
                ' newline.
                e.Result = Client.DownloadString(Address).Trim()
            Catch ex As Net.WebException When ex.Response IsNot Nothing
                Using Reader As New IO.StreamReader(ex.Response.GetResponseStream())
                    Throw New Exception(Reader.ReadToEnd().Trim())
                End Using
            End Try
        End Using
    End Sub

    Private Sub URLShortenWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles URLShortenWorker.RunWorkerCompleted
        ' e.Result throws when Error is set, so the error path must return before it is read.
        If e.Error IsNot Nothing Then
            Refuse("Your link could not be shortened: " & e.Error.Message)
            Return
        End If
        ShrunkUrl.Text = e.Result
        ToolStripStatusLabel1.Text = "Your shortened link: " & e.Result
        If Autocopy.Checked Then Clipboard.SetText(e.Result)
        If AutoTweetLink.Checked Then Tweet(e.Result)
    End Sub

    Private Sub TweetLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TweetLink.Click
        ' The hint text still being there means no link has been shortened yet.
        If ShrunkUrl.Text = "Your shortened URL..." Then
            Refuse("Shorten a link first.")
        Else
            Tweet(ShrunkUrl.Text)
        End If
    End Sub

    Private Sub BBDM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBDM.Click
        LaunchProgram(FindInProgramFiles(DesktopManagerFile), "BlackBerry Desktop Manager")
    End Sub

    Private Sub LibProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBSAK.Click, BBMCP.Click
        ' The button's name is used both for the exe under lib and as the display name, so BBSAK
        ' runs lib\BBSAK.exe.
        Dim Name As String = CType(sender, Button).Name
        LaunchProgram(My.Computer.FileSystem.CurrentDirectory & "\lib\" & Name & ".exe", Name)
    End Sub
#End Region

End Class
