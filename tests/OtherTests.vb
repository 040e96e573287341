''' <summary>
''' Covers the tweet reader, the link shortener and the program launchers on the Other tab. Tweets
''' come from text served per account name, and each pull runs on PullTweetWorker. Shortening runs
''' on URLShortenWorker against the chosen service. Launches are read back through W.Launches.
''' </summary>
Public Class OtherTests
    Private ReadOnly W As New World()

    <Fact>
    Public Sub TweetsOfTheTickedAccountsAndTheOtherUserAreShown()
        ' Crackberry is ticked but nothing is served for it, and the expected lines contain
        ' nothing from it.
        Serve("tweets/BBTweaks.txt", "Hello & welcome")
        Serve("tweets/someone.txt", "First" & vbLf & "Say ""hi""")
        Serve("tweets/oblevio.txt", "Hybrid out")
        Using Main As IxveRen.Form1 = StartForm()
            Main.TabControl1.SelectedTab = Main.OtherTab
            Main.BBTweaks.Checked = True
            Main.Crackberry.Checked = True
            Main.oblevio.Checked = True
            Main.OtherUser.Text = "@someone"
            Dim OffThread As List(Of String) = OffThreadWrites(Main, Main.TweetBox)
            Completes(Main.PullTweetWorker, AddressOf Main.ShowTweets.PerformClick)
            Assert.Empty(OffThread)
            ' Lines follow account order, with the other user last and one line per tweet line; &
            ' and quotes are kept as plain text. The trailing empty line comes from the final line
            ' break.
            Assert.Equal({"@BBTweaks: Hello & welcome", "@oblevio: Hybrid out", "@someone: First", "@someone: Say ""hi""", ""}, Main.TweetBox.Lines)
            Assert.Equal("Welcome to DORNEZA Tool by teltetro / @sellevik", Main.ToolStripStatusLabel1.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Runs one shorten of a fixed long link and returns what ShrunkUrl then shows.
    ''' </summary>
    Private Function Shorten(ByVal Main As IxveRen.Form1, ByVal Custom As String) As String
        Main.UrlShrinkText.Text = "http://example.org/a/long/link"
        Main.CustomURL.Text = Custom
        Completes(Main.URLShortenWorker, AddressOf Main.ShrinkLink.PerformClick)
        Return Main.ShrunkUrl.Text
    End Function

    <Fact>
    Public Sub ALinkIsShortenedWithAndWithoutACustomName()
        ' A random name keeps the custom short link from clashing with one made by an earlier run.
        Dim Name As String = "n" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs()
            Main.TabControl1.SelectedTab = Main.OtherTab
            Main.Shortener.SelectedItem = "tbz.me"
            Main.Autocopy.Checked = True
            ' "Custom Name" is the box's prompt text, so the service picks the short path itself.
            Assert.StartsWith("http://tbz.me/", Shorten(Main, "Custom Name"))
            Assert.Equal("http://tbz.me/" & Name, Shorten(Main, Name))
            Assert.Equal("http://tbz.me/" & Name, Clipboard.GetText())
            Shorten(Main, Name)
            ' Reusing the name fails, and this is the test's only dialog.
            Assert.Equal("Your link could not be shortened: Error: short URL " & Name & " already exists", Answers.Texts.Single())
        End Using
    End Sub

    <Fact>
    Public Sub ProgramsStartFromLibAndAMissingOneIsReported()
        W.PlaceProgram("lib/BBSAK.exe")
        Using Main As IxveRen.Form1 = StartForm(), Answers As New Dialogs()
            Main.TabControl1.SelectedTab = Main.OtherTab
            Main.BBSAK.PerformClick()
            WaitFor(Function() W.Launches().StartsWith("BBSAK.exe"))
            Main.BBDM.PerformClick()
            ' BBSAK.exe was placed under lib, so it launches; the other program was not placed, so
            ' it is reported missing.
            Assert.Equal("BlackBerry Desktop Manager was not found on this computer.", Answers.Texts.Single())
        End Using
    End Sub
End Class
