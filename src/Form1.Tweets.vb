' Fetches recent posts for the selected accounts and shows them in a rich text box, opens links
' clicked there, and asks for confirmation before starting a background OS shrink. The pull worker
' runs off the UI thread. It calls PullTweets once for each checked account, plus an optional
' typed name, and routes every UI change through Invoke. PullTweets reads the timeline XML line by
' line and appends each post as plain text.
Imports System.IO
Imports System.Net
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private OTAOSNumberBox As NumberOnlyTextbox

    Private Sub PullTweetWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles PullTweetWorker.DoWork
        Invoke(Sub() ToolStripStatusLabel1.Text = "Grabbing latest tweets...")
        Invoke(Sub() TweetBox.Clear())
        Invoke(Sub() Me.UseWaitCursor = True)
        ' Accounts are fetched one after another in this fixed order, so the posts come out
        ' grouped by account in the same sequence.
        If bbhplustwitter.Checked = True Then
            PullTweets("DORNEZAPlus")
        End If
        If BBTweaks.Checked = True Then
            PullTweets("BBTweaks")
        End If
        If BerryReview.Checked = True Then
            PullTweets("BerryReview")
        End If
        If Crackberry.Checked = True Then
            PullTweets("CrackBerry")
        End If
        If Driphter_Com.Checked = True Then
            PullTweets("Driphter_Com")
        End If
        If mattyg.Checked = True Then
            PullTweets("ExampleFan")
        End If
        If n4_bb.Checked = True Then
            PullTweets("ExampleModder")
        End If
        If OpenSourceBB.Checked = True Then
            PullTweets("OpenSourceBB")
        End If
        If theiexplorers.Checked = True Then
            PullTweets("theiexplorers")
        End If
        If sellevik.Checked = True Then
            PullTweets("sellevik")
        End If
        If oblevio.Checked = True Then
            PullTweets("oblevio")
        End If
        ' The placeholder text means no extra account. Any other text, even an empty box, triggers
        ' a fetch.
        If OtherUser.Text = "Other User..." Then
            'Nothing
        Else
            Dim userName As String = OtherUser.Text
            ' Every "@" is removed, so "@abc" becomes "abc".
            If userName.Contains("@") Then
                userName = userName.Replace("@", "")
            End If
            PullTweets(userName)
        End If
        Invoke(Sub() Me.UseWaitCursor = False)
        Invoke(Sub() ToolStripStatusLabel1.Text = WelcomeText)
    End Sub

    Sub PullTweets(ByVal User As String)
        ' The name is concatenated into the URL without encoding.
        Dim request As WebRequest = WebRequest.Create("http://api.twitter.com/1/statuses/user_timeline/" & User & ".xml")
        Try
            ' An account with no timeline answers 404; it is skipped like an empty one.
            Dim response As WebResponse = request.GetResponse()
            Using reader As StreamReader = New StreamReader(response.GetResponseStream())
                ' The loop has no exit condition of its own. At the end of the stream ReadLine
                ' returns Nothing and Contains throws. The empty Catch swallows that, which is how
                ' the method returns.
                While 1 = 1
                    Dim tweetxml As String = reader.ReadLine()
                    ' Only lines starting with exactly two spaces then "<text>" count as posts.
                    ' For example, "  <text>Hi &amp; bye</text>" becomes "@User: Hi & bye".
                    If tweetxml.Contains("  <text>") Then
                        Dim tweet As String = tweetxml.Replace("  <text>", "@" & User & ": ").Replace("</text>", "").Replace("&amp;", "&").Replace("&quot;", Chr(34))
                        ' Runs on the worker thread, so appending must be marshalled to the UI
                        ' thread.
                        Invoke(Sub() TweetBox.AppendText(tweet & vbCrLf))
                    End If
                End While
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Public Sub TweetBox_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles TweetBox.LinkClicked
        Dim target As Uri = Nothing
        If Not Uri.TryCreate(e.LinkText, UriKind.Absolute, target) Then
            If Not Uri.TryCreate("http://" & e.LinkText, UriKind.Absolute, target) Then Exit Sub
        End If
        ' Only http and https links are passed to the shell.
        If target.Scheme <> Uri.UriSchemeHttp AndAlso target.Scheme <> Uri.UriSchemeHttps Then Exit Sub
        System.Diagnostics.Process.Start(target.AbsoluteUri)
    End Sub

    Private Sub LiveShrink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiveShrink.Click
        Dim Message As String = "This is a BETA feature. Are you sure you would like to Shrink the OS on the current device? Please make sure to create a back-up, just in case!"
        Dim Style As MsgBoxStyle
        Dim Title As String
        Dim Response As MsgBoxResult
        Title = "Shrink Your OS Live? [BETA]"
        ' No is the default button, so pressing Enter declines.
        Style = vbYesNo Or vbCritical Or vbDefaultButton2
        Response = MsgBox(Message, Style, Title)
        If Response = MsgBoxResult.Yes Then
            ' A second Yes while a shrink is running is ignored with no message.
            If LiveShrinkWorker.IsBusy = True Then Exit Sub
            LiveShrinkWorker.RunWorkerAsync()
        Else
            ToolStripStatusLabel1.Text = "You have selected not to Shrink Your OS Live."
            MsgBox("You have selected not to Shrink Your OS Live.")
        End If
    End Sub

End Class
