Imports System.Reflection

''' <summary>Jobs 6, 7 and 8: Save and Exit, Exit and the help balloons.</summary>
Public Class SettingsAndExitTests

    <Fact>
    Public Sub SaveAndExitSavesWhatTheNextStartRestores()
        Run(Sub()
                Dim form = ShowMain()
                Choose(form, "LT", "235", "75", "R", "16", "E", "S", "M+S")
                form.textboxDOT.Text = "0419"
                ' The menu item toggles, so it is clicked only when checked. That leaves balloons
                ' off whatever state the settings started in.
                If form.EnableHelpBalloonsOptionMenuItem.Checked Then form.EnableHelpBalloonsOptionMenuItem.PerformClick()
                form.Location = New Point(140, 120)
                ' The save that Save and Exit runs before it ends the process.
                GetType(TireCodesForm).GetMethod("fncSaveSettingsData", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, Nothing)
                ' Reload drops the in-memory values, so the next window reads what the save
                ' actually stored.
                Global.TireCodes.My.MySettings.Default.Reload()

                Dim again = ShowMain()
                Assert.NotSame(form, again)
                ' The markings are rebuilt from the restored lists: type LT, 235/75, R16, load E
                ' with speed S, then M+S.
                Assert.Equal("LT235/75R16 ES M+S", again.textboxMarkings.Text)
                Assert.Equal("0419", again.textboxDOT.Text)
                Assert.False(again.EnableHelpBalloonsOptionMenuItem.Checked)
                Assert.False(again.ToolTip1.Active)
                Assert.Equal(New Point(140, 120), again.Location)
                ' One click turns on both the menu checkmark and ToolTip1, which shows the two
                ' stay linked after a restore.
                again.EnableHelpBalloonsOptionMenuItem.PerformClick()
                Assert.True(again.EnableHelpBalloonsOptionMenuItem.Checked)
                Assert.True(again.ToolTip1.Active)
                again.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitShowsTheThankYouDialogThenEndsTheProgram()
        ' Exit ends its process, so it runs in a child process: this assembly's own start.
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Path.GetDirectoryName(GetType(UI).Assembly.Location), "TireCodes.Tests.exe") & """") With _
            {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using child = Process.Start(info)
            ' Output is read asynchronously before the wait, so a full output pipe cannot stop the
            ' child from exiting.
            Dim output = child.StandardOutput.ReadToEndAsync()
            ' A child still running after 60 seconds is killed, so the next assertion fails
            ' instead of hanging.
            If Not child.WaitForExit(60000) Then child.Kill()
            Assert.True(child.HasExited AndAlso child.ExitCode = 0, "the program did not end")
            Assert.Contains("shown: We hope you enjoyed TireCodes.", output.Result)
        End Using
    End Sub

End Class
