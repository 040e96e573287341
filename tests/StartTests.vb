Public Class StartTests
    <Fact>
    Public Sub TheProgramsStartOpensForm1WithItsNineTabs()
        Dim Main As IxveRen.Form1 = StartForm()
        Try
            Assert.Equal({"Start", "Shrink-A-OS", "Create-A-JAD", "OTA Downloader", "Build-A-Hybrid", "Install-A-Hybrid", "Phone Tools", "PlayBook", "Other"}, Main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text).ToArray())
        Finally
            Main.Dispose()
        End Try
    End Sub
End Class
