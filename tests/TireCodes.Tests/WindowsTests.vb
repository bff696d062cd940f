''' <summary>Jobs 9, 10, 12 and 13: the help, change log, about and registration windows.</summary>
Public Class WindowsTests

    ''' <summary>
    ''' This is the same key that Registration writes and that the main window reads on start.
    ''' </summary>
    Private Const stringRegistryKey As String = "HKEY_CURRENT_USER\Software\ALRORIO Software\TireCodes"

    <Fact>
    Public Sub HelpMenuShowsTheHelpText()
        Run(Sub()
                Dim form = ShowMain()
                Dim text As String = Nothing
                ' The window is read and closed from Answer's timer. Text is set after
                ' PerformClick only if the menu click blocks while the window is open.
                Answer(Sub(window)
                           text = CType(window, HelpRichTextBox).richtextboxHelp.Text
                           CType(window, HelpRichTextBox).buttonHelpClose.PerformClick()
                       End Sub)
                form.HelpToolStripMenuHelp.PerformClick()
                Assert.Contains("Click Here to Get Tire Information", text)
                Assert.True(form.Visible)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub ChangeLogMenuShowsTheChangeLog()
        Run(Sub()
                Dim form = ShowMain()
                Dim text As String = Nothing
                Answer(Sub(window)
                           text = CType(window, ChangeLogRichTextBox).richtextboxChangeLog.Text
                           CType(window, ChangeLogRichTextBox).buttonChangeLogClose.PerformClick()
                       End Sub)
                form.ViewChangeLogToolStripMenuItem.PerformClick()
                Assert.Contains("Version 1.0.0.0", text)
                Assert.True(form.Visible)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblyInformationUntilOK()
        Run(Sub()
                Dim form = ShowMain()
                ' About is not answered from a timer. The test reads My.Forms' default instance
                ' directly, so the click must return with the window still open.
                form.AboutToolStripMenuItem.PerformClick()
                Dim about = Global.TireCodes.My.MyProject.Forms.TireCodesAbout
                Assert.True(about.Visible)
                Assert.Equal("TireCodes", about.labelProductName.Text)
                Assert.Equal("Version 1.0.0.0", about.labelVersion.Text)
                Assert.Equal("Copyright © 2015", about.labelCopyright.Text)
                Assert.Equal("ALRORIO", about.labelCompanyName.Text)
                about.OKButton.PerformClick()
                ' After OK the default instance is disposed, so a later About must create a new
                ' one.
                Assert.True(about.IsDisposed)
                Assert.True(form.Visible)
                form.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub RegisterRefusesAnEmptyNameOrAShortCodeAndWritesNothing()
        ' The stored code is captured first, to show that refused attempts write nothing.
        Dim before = Microsoft.Win32.Registry.GetValue(stringRegistryKey, "keyRegCode", Nothing)
        Run(Sub()
                Dim form = ShowMain()
                Dim messages As New List(Of String)
                Dim stillOpen As Boolean
                Answer(Sub(window)
                           Dim dialog = CType(window, Registration)
                           ' A single space trims to an empty name, so the valid 16-character code
                           ' is never reached.
                           dialog.textboxName.Text = " "
                           dialog.textboxRegCode.Text = "ABCDEFGHJKLMNPRT"
                           messages.Add(MessageFrom(AddressOf dialog.buttonRegister.PerformClick))
                           dialog.textboxName.Text = "Jane Driver"
                           ' The name is now valid, and the code is one character short of 16.
                           dialog.textboxRegCode.Text = "ABCDEFGHJKLMNPR"
                           messages.Add(MessageFrom(AddressOf dialog.buttonRegister.PerformClick))
                           ' The dialog stays open after both refusals, and only Cancel closes it.
                           stillOpen = dialog.Visible
                           dialog.buttonCancel.PerformClick()
                       End Sub)
                form.RegisterToolStripMenuItem.PerformClick()
                ' The messages come in the order of the checks: name first, then code length.
                Assert.Equal({"Please enter the licensee name.", "The registration code must be 16 characters long."}, messages)
                Assert.True(stillOpen)
                form.Dispose()
            End Sub)
        Assert.Equal(before, Microsoft.Win32.Registry.GetValue(stringRegistryKey, "keyRegCode", Nothing))
    End Sub

    <Fact>
    Public Sub RegisterStoresNameSerialAndCodeWhereTheStartReadsThem()
        Run(Sub()
                Dim form = ShowMain()
                Dim serial As String = Nothing
                Dim message As String = Nothing
                Answer(Sub(window)
                           Dim dialog = CType(window, Registration)
                           serial = dialog.textboxSerial.Text
                           dialog.textboxName.Text = "Jane Driver"
                           dialog.textboxRegCode.Text = "ABCDEFGHJKLMNPRT"
                           message = MessageFrom(AddressOf dialog.buttonRegister.PerformClick)
                       End Sub)
                form.RegisterToolStripMenuItem.PerformClick()
                ' The serial comes from the main window, not from user input.
                Assert.Equal("C200-260", serial)
                Assert.Contains("saved", message)
                form.Dispose()

                Dim again = ShowMain()
                ' A new main window reads the stored name at start into stringLicensee.
                Assert.Equal("Jane Driver", again.stringLicensee)
                again.Dispose()
            End Sub)
        ' These registry reads run after the UI thread ends, so they see values that are already
        ' written.
        Assert.Equal("C200-260", Microsoft.Win32.Registry.GetValue(stringRegistryKey, "keySerial", Nothing))
        Assert.Equal("ABCDEFGHJKLMNPRT", Microsoft.Win32.Registry.GetValue(stringRegistryKey, "keyRegCode", Nothing))
    End Sub

End Class
