''' <summary>
''' Job 11: Help > Check for Updates against the stand-in site (stubs/TireCodesSite), started here
''' on the port of the http_proxy setting that the test run gives the program.
''' </summary>
Public Class UpdateTests

    Private Function CheckForUpdates(ByVal stringSiteVersion As String, ByVal result As DialogResult) As String
        Dim site As Process = Nothing
        If stringSiteVersion IsNot Nothing Then
            Dim folder = Path.Combine(Path.GetTempPath(), "tirecodes-site-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(folder)
            ' The file holds just the version and a line feed, the form the program reads back.
            File.WriteAllText(Path.Combine(folder, "tirecodesversioninfo.txt"), stringSiteVersion & vbLf)
            Dim port = New Uri(Environment.GetEnvironmentVariable("http_proxy")).Port
            Dim siteExe = Path.Combine(Path.GetDirectoryName(GetType(UI).Assembly.Location), "TireCodesSite.exe")
            site = Process.Start(New ProcessStartInfo("mono", """" & siteExe & """ " & port & " """ & folder & """") With _
                                 {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' The test waits for the listening line so the program's request cannot arrive before
            ' the listener has started.
            Assert.StartsWith("TireCodes site stand-in listening", site.StandardOutput.ReadLine())
        End If
        Try
            Dim message As String = Nothing
            Run(Sub()
                    Dim form = ShowMain()
                    ' MessageFrom answers the box with the given result and returns its text.
                    message = MessageFrom(AddressOf form.menuitemUpdates.PerformClick, result)
                    Assert.True(form.Visible)
                    form.Dispose()
                End Sub)
            Return message
        Finally
            ' The site is killed even when an assertion fails, so the port is free for the next
            ' test.
            If site IsNot Nothing Then site.Kill()
        End Try
    End Function

    <Fact>
    Public Sub TheSameVersionOnTheSiteIsTheLatest()
        Assert.Equal("You are using the latest version.", CheckForUpdates("1.0.0.0", DialogResult.OK))
    End Sub

    <Fact>
    Public Sub ANewerVersionOnTheSiteIsOfferedAndNoKeepsTheProgram()
        ' Answering No keeps the program running, which the Visible check in CheckForUpdates
        ' confirms.
        Dim message = CheckForUpdates("1.2.0.0", DialogResult.No)
        Assert.StartsWith("New version available.", message)
        Assert.Contains("The version that you are using:  1.0.0.0", message)
        Assert.Contains("The latest available version is:  1.2.0.0", message)
    End Sub

    <Fact>
    Public Sub NoSiteAsksForInternetAccess()
        Assert.StartsWith("Make sure that you have internet access.", CheckForUpdates(Nothing, DialogResult.OK))
    End Sub

End Class
