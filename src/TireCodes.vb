''' <summary>
''' Windows Forms window that lets the user build a tire sidewall code from drop-down lists, shows
''' the assembled marking as it changes, and on Calculate turns the chosen values into a readable
''' breakdown with millimetre and inch sizes. Each list loader fills a combobox and a string array
''' at the same positions, so a combobox SelectedIndex also serves as the index into the matching
''' description array. Selection handlers copy the chosen item into shared string fields, rebuild
''' the marking and blank the result pane, and subDispInfo later reads those same fields.
''' Selections, tooltip state and window position are kept in My.Settings between runs, and a menu
''' item compares a downloaded version file with the current version and can start a downloaded
''' installer.
''' </summary>
Public Class TireCodes

    ''' <summary>
    ''' Drag state for moving the window by pressing on its own surface: the flag is set only while
    ''' the left button is held, and the two coordinates are the cursor offset inside the form at
    ''' the moment of the press.
    ''' </summary>
    Private IsFormBeingDragged As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    ''' <summary>
    ''' Snapshot of GroupBox1 made for printing; it is kept as a field because the PrintPage lambda
    ''' reads it after buttonPrint_Click has built it, and the old bitmap is disposed before each
    ''' new one is created.
    ''' </summary>
    Private InfoPrint As Bitmap

    ''' <summary>
    ''' Description tables indexed in the same order as the items of their comboboxes, so position N
    ''' in an array describes item N of its list; the sizes are upper bounds, and the loaders fill
    ''' only the leading slots.
    ''' </summary>
    Dim stringarrayWidth(200) As String
    Dim stringarrayAspect(100) As String
    Dim stringarrayConstruction(10) As String
    Dim stringarrayRimDiameter(50) As String
    Dim stringarrayLoadP(100) As String
    Dim stringarrayLoadLT(50) As String
    Dim stringarraySpeed(100) As String
    Dim stringarrayConditions(50) As String


    ''registration variables
    Public stringALRORIOProductName As String = "TireCodes"
    ''' <summary>
    ''' Filled from the current user's registry during TireCodes_Load; a failed registry read only
    ''' shows a message, and loading continues with whatever was assigned before the failure.
    ''' </summary>
    Public stringLicensee As String
    Public stringSerial As String
    Public stringProductLicense As String
    Public stringKey As String
    Public stringKeyCode As String = ""
    Public stringLicenseeX As String = ""
    Public stringKeySNFileName As String
    Public stringSerialFileName As String
    Public stringMailFileName As String
    Public stringIDXFileName As String
    Public stringIDYFileName As String

    Private Sub Form1_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        ' Only the left button starts a drag, so right clicks on the form do not move it.
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub Form1_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        ' Each move shifts the form by how far the cursor has strayed from its press offset;
        ' because the form then follows the cursor, that offset stays the same. Example: pressed
        ' at (10,10), mouse now at (15,12) in form coordinates, so the form moves 5 right and 2
        ' down.
        If IsFormBeingDragged Then
            Dim moveTo As Point
            moveTo = New Point()
            moveTo.X = Me.Location.X + (e.X - MouseDownX)
            moveTo.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = moveTo
        End If
    End Sub

    Private Sub TireCodes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'registration variables
        Dim stringRegCode As String = ""

        ''''''--------------registry entries-------------------
        Try
            ' GetValue returns the given default "" when the value name is missing under an
            ' existing key, and Nothing when the key itself does not exist.
            stringLicensee = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\TireCodes", "keyRegName", "")
            stringSerial = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\TireCodes", "keySerial", "")
            stringRegCode = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\TireCodes", "keyRegCode", "")
        Catch ex As Exception
            MessageBox.Show("Error accessing registry" & Environment.NewLine & ex.Message)
        End Try

        ''''''--------------registry entries-------------------
        stringSerial = "C200-260"
        ''''''-----------------------------------------------

        booleanLicensed = True
        ''''''-----------------------------------------------

        'set the label at bottom of main window
        labelALRORIO.Text = My.Application.Info.Copyright & " " & My.Application.Info.CompanyName
        ' The version text comes from the assembly information, and it is also what labels the
        ' main window.
        labelProgNameVersion.Text = My.Application.Info.ProductName & " " & String.Format("Version {0}", My.Application.Info.Version.ToString)


        'load arrays
        Call subLoadWidth()
        ' The lists are filled before any SelectedIndex is restored below, because setting an
        ' index beyond a list's item count throws ArgumentOutOfRangeException.
        Call subLoadAspect()
        Call subLoadConstruction()
        Call subLoadRimDiameter()
        ' The light-truck load list goes in first here; it is replaced below once the tire type is
        ' known.
        Call subLoadLoadLT()
        Call subLoadSpeed()
        Call subLoadConditions()


        ' booleanLicensed was set to True just above, so the saved-selection branch is the one
        ' that runs.
        If booleanLicensed = True Then
            'initialize comboboxes to last tire selections
            comboboxType.SelectedIndex = My.Settings.savedTireType
            ' Each assignment raises that combobox's SelectedIndexChanged handler, which copies
            ' the item into its shared field and rebuilds the marking text.
            comboboxWidth.SelectedIndex = My.Settings.savedTireWidth
            comboboxAspect.SelectedIndex = My.Settings.savedTireAspect
            comboboxConstruction.SelectedIndex = My.Settings.savedTireConstruction
            comboboxRimDiameter.SelectedIndex = My.Settings.savedRimDiameter

            ' The load list must match the restored tire type before the saved load index is
            ' applied, because the passenger list has 12 items and the light-truck list has 13.
            ' Index 0 picks the passenger list, and any other index picks the light-truck list.
            If comboboxType.SelectedIndex = 0 Then
                Call subLoadLoadP()
            Else
                Call subLoadLoadLT()
            End If

            ' The load, speed and conditions loaders each set SelectedIndex to 0, so these lines
            ' replace that default with the saved choice.
            comboboxLoad.SelectedIndex = My.Settings.savedTireLoad
            comboboxSpeed.SelectedIndex = My.Settings.savedTireSpeed
            comboboxConditions.SelectedIndex = My.Settings.savedTireConditions
            textboxDOT.Text = My.Settings.savedTireDOT
            EnableHelpBalloonsOptionMenuItem.Checked = My.Settings.savedTooltips
            ToolTip1.Active = My.Settings.savedTooltips
            ' A saved location from a different screen layout is applied as is, with no check
            ' against the visible desktop.
            Me.Location = My.Settings.savedWindowLocation
        Else
            'set comboboxes to default selections
            comboboxType.SelectedIndex = 0
            ' Default sizes follow from the loaders: width index 24 is 105+24*5 = 225, aspect
            ' index 7 is 25+7*5 = 60, rim index 6 is 16, and construction index 3 is "R".
            comboboxWidth.SelectedIndex = 24
            comboboxAspect.SelectedIndex = 7
            comboboxRimDiameter.SelectedIndex = 6
            comboboxConstruction.SelectedIndex = 3
            comboboxLoad.SelectedIndex = 0
            comboboxSpeed.SelectedIndex = 0
            comboboxConditions.SelectedIndex = 0
            textboxDOT.Text = ""

        End If
    End Sub
    ''' <summary>
    ''' Downloads a one-line version file to a temporary path and compares it with currentVersion.
    ''' If they differ, the user is asked whether to download and run the installer. The parameters
    ''' are ByRef but are only read. Timeouts and other download failures show a message and return
    ''' without raising further.
    ''' </summary>
    Private Sub subCheckForNewVersion(ByRef currentVersion As String, _
                                       ByRef newVersionDownloadLink As String, _
                                       ByRef versionInfoLink As String, _
                                       ByRef versionInfoDownloadDestinationFile As String, _
                                       ByRef NewVersionDownloadDestination As String)
        Dim result As DialogResult
        Dim newestVersion As String

        'Detect old (destination) versio-info file, must delete first 
        'else if you can't access web at the moment the old version-info file 
        'is used and WRONG information comes up.
        'Also delete (destination) existing new installation file to unclog computer
        'Nice to do but highly optional.
        Try
            ' DeleteFile throws when the file is absent, and that case is swallowed so a first run
            ' behaves like a normal one.
            My.Computer.FileSystem.DeleteFile(versionInfoDownloadDestinationFile)
        Catch ex As Exception
            'File doesn't exist, no big deal.

        End Try
        Try
            My.Computer.FileSystem.DeleteFile(NewVersionDownloadDestination & "tirecodessetup.exe")
        Catch ex As Exception
            'File doesn't exist, no big deal.

        End Try

        Try
            'Attempt download of new version-info file
            Me.Cursor = Cursors.WaitCursor
            ' The arguments are empty user name and password, no progress dialog, a 10000 ms
            ' connection timeout, and overwrite set to True.
            My.Computer.Network.DownloadFile(versionInfoLink, _
                                             versionInfoDownloadDestinationFile, _
                                             "", "", False, 10000, True)
            Me.Cursor = Cursors.Default
        Catch ex As TimeoutException
            'This error is passed back from DownloadFile.
            Me.Cursor = Cursors.Default
            MessageBox.Show("Connection timed out.  Please try again later." & Environment.NewLine _
                            & Environment.NewLine & "Error:  " & ex.Message, _
                            "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        Catch ex As Exception
            'Connection error occurred.  Note the message and exit.
            MessageBox.Show("Make sure that you have internet access." & Environment.NewLine _
                            & Environment.NewLine & "Error:  " & ex.Message, _
                            "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
        'Read in the newest version number in the version-info file
        'Dispose() of the test file when done with it so that the recently
        'downloaded version-info file can be deleted.
        Using sr As New System.IO.StreamReader(versionInfoDownloadDestinationFile)
            ' Only the first line of the file is used as the version. An empty file makes ReadLine
            ' return Nothing, which VB string comparison treats as "", so that case falls through
            ' to the up-to-date message.
            newestVersion = sr.ReadLine()
            sr.Close()
            My.Computer.FileSystem.DeleteFile(versionInfoDownloadDestinationFile)
            If newestVersion <> currentVersion And newestVersion <> "" Then
                'We have a new version and an Internet connection.  If the name of the new
                'version download file changes this part must change too.

                result = MessageBox.Show( _
                                "New version available." & Environment.NewLine & _
                                 Environment.NewLine & "The version that you are using:  " & currentVersion & _
                                 Environment.NewLine & "The latest available version is:  " & newestVersion & _
                                 Environment.NewLine & Environment.NewLine & "Do you wish to download and install the latest version?" _
                                 & Environment.NewLine, _
                                 "Check for Updates", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                 MessageBoxDefaultButton.Button2)

                ' The prompt's default button is No, so pressing Enter declines the download.
                If result = DialogResult.Yes Then
                    Try
                        If booleanLicensed = True Then
                            Me.Cursor = Cursors.WaitCursor
                            ' The installer name is fixed and is also what the earlier cleanup
                            ' deletes, so the two spots must use the same file name.
                            My.Computer.Network.DownloadFile( _
                                newVersionDownloadLink, _
                                NewVersionDownloadDestination & "tirecodessetup.exe", _
                                "", "", False, 10000, True)
                            'give control to the new installation file.
                            Process.Start(NewVersionDownloadDestination & "tirecodessetup.exe")
                            ' End follows immediately, stopping this application right after the
                            ' installer process has started.
                            Me.Cursor = Cursors.Default
                            End
                        Else
                            ' The download is offered only when booleanLicensed is True; otherwise
                            ' the user gets only this notice.
                            MessageBox.Show("Only registered users are allowed internet updates." & Environment.NewLine _
                                             & Environment.NewLine, "Unregistered", _
                                             MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                        End If
                    Catch ex As TimeoutException
                        ' This error is passed back from DownloadFile.
                        Me.Cursor = Cursors.Default
                        MessageBox.Show("Connection timed out.  Please try again later." & Environment.NewLine _
                                        & Environment.NewLine & "Error:  " & ex.Message, _
                                        "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Catch ex As Exception
                        'Connection error occurred.  Note the message and exit.
                        Me.Cursor = Cursors.Default
                        MessageBox.Show("Can't reach web site.  Please try again later." & Environment.NewLine _
                                        & Environment.NewLine & "Error:  " & ex.Message, _
                                        "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End Try
                End If

            Else
                MessageBox.Show("You are using the latest version.", _
                                "Update check results", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Cursor = Cursors.Default

            End If
        End Using
    End Sub
    ''' <summary>
    ''' Menu handler that supplies the system temp folder as the download target and the
    ''' version-info file name "TVI.txt", then runs the version check.
    ''' </summary>
    Private Sub subCheckForUpdates(sender As Object, e As EventArgs) Handles menuitemUpdates.Click

        Dim NewVersionDownloadDestination As String
        Dim versionInfoDownloadDestination As String

        'Location where version-info and new version installation files will be downloaded to.
        NewVersionDownloadDestination = System.IO.Path.GetTempPath()
        versionInfoDownloadDestination = System.IO.Path.GetTempPath()
        ' Refresh repaints the form before the download blocks the UI thread, so the menu does not
        ' stay drawn over the window.
        Me.Refresh()

        Me.Cursor = Cursors.AppStarting
        subCheckForNewVersion(stringTireCodesCurrentVersion, _
                              stringTireCodesSetupURL, _
                              stringTireCodesVersionInfoURL, _
                              versionInfoDownloadDestination & "TVI.txt", _
                              NewVersionDownloadDestination)

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TireCodes_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Settings are saved on every close, whatever the value of booleanLicensed.
        ' fncSaveSettingsData always returns True, so both branches are empty, and End then stops
        ' the whole application.
        If fncSaveSettingsData() = True Then
        Else
        End If
        End
    End Sub


    Private Sub buttonSaveExit_Click(sender As Object, e As EventArgs) Handles buttonSaveExit.Click
        ' Unlike closing the window, this button refuses to save when booleanLicensed is False,
        ' and the form stays open.
        If booleanLicensed = False Then
            MessageBox.Show("TireCodes must be registered in order to save your last tire code selection.")
        Else
            If fncSaveSettingsData() = True Then
            Else
            End If
            Me.Dispose()

            End
        End If
    End Sub

    Private Sub SaveAndExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAndExitToolStripMenuItem.Click
        ' The menu item reuses the button handler, so both follow the same license check and exit
        ' path.
        Call buttonSaveExit_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Copies every combobox index, the DOT text, the tooltip checkbox and the window location into
    ''' My.Settings and writes them to disk. Indexes are stored rather than item text, so
    ''' TireCodes_Load can restore them only while the lists keep the same order.
    ''' </summary>
    Private Function fncSaveSettingsData() As Boolean

        My.Settings.savedTooltips = EnableHelpBalloonsOptionMenuItem.Checked
        My.Settings.savedWindowLocation = Me.Location

        'Tire code settings
        My.Settings.savedTireType = comboboxType.SelectedIndex
        My.Settings.savedTireWidth = comboboxWidth.SelectedIndex
        My.Settings.savedTireAspect = comboboxAspect.SelectedIndex
        My.Settings.savedTireConstruction = comboboxConstruction.SelectedIndex
        My.Settings.savedRimDiameter = comboboxRimDiameter.SelectedIndex
        My.Settings.savedTireLoad = comboboxLoad.SelectedIndex
        My.Settings.savedTireSpeed = comboboxSpeed.SelectedIndex
        My.Settings.savedTireConditions = comboboxConditions.SelectedIndex
        My.Settings.savedTireDOT = textboxDOT.Text

        'write settings data to file        
        My.Settings.Save()
        ' The form is disposed right after saving; both callers end the application immediately
        ' afterwards.
        Me.Dispose()
        Return True
    End Function
    Private Sub buttonExit_Click(sender As Object, e As EventArgs) Handles buttonExit.Click
        ' The nag dialog is modal, so Close runs only after the user dismisses it, and Close then
        ' raises FormClosing, which saves the settings.
        TireCodesNag.ShowDialog()
        Me.Close()
    End Sub
    ''' <summary>
    ''' End stops the application at once, so this path skips the settings save in
    ''' TireCodes_FormClosing.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show is modeless, so the About window can stay open beside the main form.
        TireCodesAbout.Show()
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegisterToolStripMenuItem.Click
        Registration.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuHelp_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuHelp.Click
        HelpRichTextBox.ShowDialog()
    End Sub

    Private Sub ViewChangeLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewChangeLogToolStripMenuItem.Click
        ChangeLogRichTextBox.ShowDialog()
    End Sub

    Private Sub EnableHelpBalloonsOptionMenuItem_Click(sender As Object, e As EventArgs) Handles EnableHelpBalloonsOptionMenuItem.Click
        ' The check mark and the tooltip component are kept in step here; the state is saved as
        ' savedTooltips and restored in TireCodes_Load.
        If EnableHelpBalloonsOptionMenuItem.Checked = True Then
            EnableHelpBalloonsOptionMenuItem.Checked = False
            ToolTip1.Active = False
        Else
            EnableHelpBalloonsOptionMenuItem.Checked = True
            ToolTip1.Active = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the result pane from the shared fields set by the selection handlers and stringDOT set
    ''' by textboxDOT_TextChanged. It relies on the width, aspect and rim fields holding numeric
    ''' text, which the loaders guarantee.
    ''' </summary>
    Private Sub subDispInfo()

        ' Types other than the four listed leave the type box as the blank that
        ' subClearInformation put there.
        Select Case stringType
            Case "P"
                textboxDispType.Text = "Passenger"
            Case "LT"
                textboxDispType.Text = "Light truck"
            Case "ST"
                textboxDispType.Text = "Special trailer"
            Case "T"
                textboxDispType.Text = "Temporary usage (space-saver tire)"
        End Select


        ' Width is in millimetres; dividing by 25.4 gives inches. Example: 205 gives "205 mm (8.07
        ' inches)".
        textboxDispWidth.Text = stringWidth & " mm (" & (CDec(stringWidth) / 25.4).ToString("0.00") & " inches)"
        textboxDispAspect.Text = stringAspect

        ' The construction list holds letters, and they are expanded here. The blank first item
        ' matches no case, so the box stays blank.
        Select Case stringConstruction
            Case "B"
                textboxDispConstruction.Text = "Bias belt"
            Case "D"
                textboxDispConstruction.Text = "Diagonal"
            Case "R"
                textboxDispConstruction.Text = "Radial"
            Case "None"
                textboxDispConstruction.Text = "Cross-ply"
        End Select

        ' The rim size is in inches and multiplied by 25.4 for millimetres. Example: 16 gives
        ' "406.4 mm (16 inches)".
        textboxDispRimDiameter.Text = (CDec(stringRimDiameter) * 25.4).ToString("00.0") & " mm (" & stringRimDiameter & " inches)"

        ' Sidewall height is width times aspect percent. Example: 205 and 55 give 205*55/100 =
        ' 112.75 mm, shown as 4.44 inches.
        singleRimToRoad = Convert.ToSingle((CDec(stringWidth) * CDec(stringAspect)) / 100)

        textboxDispRimToRoadHeight.Text = singleRimToRoad.ToString("0.00") & " mm (" & (singleRimToRoad / 25.4).ToString("0.00") & " inches)"

        ' Overall diameter is two sidewalls plus the rim. Example: 112.75*2 + 406.4 = 631.9 mm,
        ' which is 24.88 inches.
        singleTireHeight = Convert.ToSingle(CDec((singleRimToRoad * 2) + (CDec(stringRimDiameter) * 25.4)))

        textboxDispTireHeight.Text = singleTireHeight.ToString("0.00") & " mm (" & (singleTireHeight / 25.4).ToString("0.00") & " inches)"

        ' int32LoadIndex is a position in whichever load list is currently in the combobox, so the
        ' array chosen here must match the type that loaded that list.
        Select Case stringType
            Case "P"
                textboxDispLoad.Text = stringarrayLoadP(int32LoadIndex)
                labelDispLoad.Text = stringconstLoadP
            Case "LT"
                textboxDispLoad.Text = stringarrayLoadLT(int32LoadIndex)
                labelDispLoad.Text = stringconstLoadLT
        End Select
        ' The speed and conditions indexes are combobox positions that line up with the array
        ' slots filled in subLoadSpeed and subLoadConditions.
        textboxDispSpeed.Text = stringarraySpeed(int32SpeedIndex)

        textboxDispConditions.Text = stringarrayConditions(int32ConditionsIndex)

        ' stringDOT is already final text, either a week-and-year sentence or an explanation of
        ' why no date was found.
        textboxDispDOT.Text = stringDOT

    End Sub
    Private Sub subDispSidewallMarkings()
        ' Builds the code in sidewall order. Example: P, 205, "/", 55, R, 16, 68, H and M+S give
        ' "P205/55R16 68H M+S". Blank " " list entries show up as extra spaces.
        textboxMarkings.Text = stringType & stringWidth & stringSlash & stringAspect & _
        stringConstruction & stringRimDiameter & " " & _
        stringLoad & stringSpeed & " " & stringConditions


    End Sub
    Private Sub comboboxTireType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboboxType.SelectedIndexChanged
        ' Only "P" and "LT" reload the load list; for any other type the previous load list and
        ' its selection stay in place.
        stringType = comboboxType.SelectedItem
        Select Case stringType
            Case "P"
                Call subLoadLoadP()
            Case "LT"
                Call subLoadLoadLT()
        End Select


        ' Every selection handler refreshes the marking right away but blanks the results, so
        ' figures from the previous choice are not shown until Calculate is pressed again.
        Call subDispSidewallMarkings()
        Call subClearInformation()
    End Sub

    Private Sub comboboxWidth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboboxWidth.SelectedIndexChanged
        stringWidth = comboboxWidth.SelectedItem
        Call subDispSidewallMarkings()
        Call subClearInformation()
    End Sub
    Private Sub comboboxAspect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboboxAspect.SelectedIndexChanged
        stringAspect = comboboxAspect.SelectedItem
        ' An empty aspect drops the slash so the marking has no stray separator.
        If stringAspect.Length > 0 Then
            stringSlash = "/"
        Else
            stringSlash = ""
        End If

        Call subDispSidewallMarkings()
        Call subClearInformation()
    End Sub
    Private Sub comboboxConstruction_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboboxConstruction.SelectedIndexChanged
        stringConstruction = comboboxConstruction.SelectedItem
        Call subDispSidewallMarkings()
        Call subClearInformation()
    End Sub
    Private Sub comboboxRimDiameter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboboxRimDiameter.SelectedIndexChanged
        stringRimDiameter = comboboxRimDiameter.SelectedItem
        Call subDispSidewallMarkings()
        Call subClearInformation()
    End Sub

    Private Sub comboboxLoad_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboboxLoad.SelectedIndexChanged
        ' Both the position and the text are kept: the position looks up the description, and the
        ' text goes into the marking.
        int32LoadIndex = comboboxLoad.SelectedIndex
        stringLoad = comboboxLoad.SelectedItem
        Call subDispSidewallMarkings()
        Call subClearInformation()
    End Sub

    Private Sub comboboxSpeed_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboboxSpeed.SelectedIndexChanged
        int32SpeedIndex = comboboxSpeed.SelectedIndex
        stringSpeed = comboboxSpeed.SelectedItem
        Call subDispSidewallMarkings()
        Call subClearInformation()
    End Sub

    Private Sub comboboxConditions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboboxConditions.SelectedIndexChanged
        int32ConditionsIndex = comboboxConditions.SelectedIndex
        stringConditions = comboboxConditions.SelectedItem
        Call subDispSidewallMarkings()
        Call subClearInformation()
    End Sub
    Private Sub textboxDOT_TextChanged(sender As Object, e As EventArgs) Handles textboxDOT.TextChanged
        Dim stringTempString As String

        ' Only the last four characters of the trimmed text matter; the first two are read as a
        ' week and the last two as a year. Example: "XXXX 2319" gives "2319", which is week 23 of
        ' 2019.
        stringTempString = textboxDOT.Text.Trim

        If stringTempString.Length >= 4 Then
            stringTempString = stringTempString.Substring(stringTempString.Length - 4)
            If IsNumeric(stringTempString) Then
                ' Week values above 52 are rejected. This handler only sets stringDOT, and the
                ' result appears after the next Calculate.
                If CInt(stringTempString.Substring(0, 2)) <= 52 Then
                    stringDOT = fncGetManuDate(stringTempString)
                Else
                    stringDOT = "Manufacturing date cannot be determined"
                End If
            Else
                stringDOT = "Manufacturing date cannot be determined"
            End If
        Else
            ' Any trimmed text shorter than four characters ends up here, including an empty box.
            stringDOT = "DOT code too short (length must be greater than 4)"
        End If

    End Sub
    Private Sub buttonPrint_Click(sender As Object, e As EventArgs) Handles buttonPrint.Click

        ' Printing is refused when booleanLicensed is False, before any bitmap or dialog is
        ' created.
        If booleanLicensed = False Then
            MessageBox.Show("TireCodes must be registered to enabled printing.")
            Exit Sub
        End If

        'Create a PrintDocument object. 
        Dim Doc As New Printing.PrintDocument

        'Create a PrintDialog object. 
        Dim PrintDlg As New PrintDialog
        Dim PrintPreviewDialog As New PrintPreviewDialog
        'set the control to bitmap
        If Me.InfoPrint IsNot Nothing Then Me.InfoPrint.Dispose()
        ' The bitmap is the size of the group box, so each child's Bounds, which are relative to
        ' the group box, land at matching positions on it.
        Me.InfoPrint = New Bitmap(GroupBox1.Width, GroupBox1.Height, Imaging.PixelFormat.Format32bppArgb)
        'draw to control
        GroupBox1.DrawToBitmap(Me.InfoPrint, New Rectangle(0, 0, GroupBox1.Width, GroupBox1.Height))
        'Mono draws a control without its children, so draw each child at its place too
        For Each child As Control In GroupBox1.Controls
            child.DrawToBitmap(Me.InfoPrint, child.Bounds)
        Next

        'Wire up the PrintDocument object's PrintPage event. 
        AddHandler Doc.PrintPage, Sub(s As Object, args As Printing.PrintPageEventArgs)
                                      ' The whole snapshot is drawn once at 50,100 on the page,
                                      ' and HasMorePages False limits the job to a single page.
                                      args.Graphics.DrawImage(Me.InfoPrint, 50, 100)
                                      args.HasMorePages = False
                                  End Sub

        ' This copies the printer name from a dialog that has not been shown yet, so it is the
        ' default from its fresh PrinterSettings.
        Doc.PrinterSettings.PrinterName = PrintDlg.PrinterSettings.PrinterName


        'Set the Document property to the PrintDocument for which the PrintPage Event has been handled. To display the dialog, either this property or the PrinterSettings property must be set
        PrintDlg.Document = Doc

        'Call ShowDialog(). 
        Dim DialogResult As DialogResult

        DialogResult = PrintDlg.ShowDialog()

        'Process input if the user clicked OK.
        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' Print raises PrintPage on Doc, which runs the lambda above, not
            ' PrintDocument1_PrintPage.
            Doc.Print()
        End If
        Doc.Dispose()
        PrintDlg.Dispose()
        PrintPreviewDialog.Dispose()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws stringWholePage as plain text at 100,100 in 12-point type on a page printed from
        ' the PrintDocument1 component.
        e.Graphics.DrawString(stringWholePage, New Font("Microsoft Sans Serif", 12, FontStyle.Regular), Brushes.Black, 100, 100)

    End Sub


    Private Sub buttonCalculate_Click(sender As Object, e As EventArgs) Handles buttonCalculate.Click
        ' Results appear only on request; every selection change blanks them again through
        ' subClearInformation.
        Call subDispInfo()
    End Sub
    Private Sub subClearInformation()
        ' Each result box is reset to a single space, which is the same blank marker the lists use
        ' for "no selection".
        textboxDispType.Text = " "
        textboxDispWidth.Text = " "
        textboxDispAspect.Text = " "
        textboxDispConstruction.Text = " "
        textboxDispRimDiameter.Text = " "
        textboxDispRimToRoadHeight.Text = " "
        textboxDispTireHeight.Text = " "
        textboxDispLoad.Text = " "
        textboxDispSpeed.Text = " "
        textboxDispConditions.Text = " "
        textboxDispDOT.Text = " "
    End Sub
    Private Sub subLoadWidth()
        Dim int32Index As Integer = 0
        Dim int32Width As Integer

        comboboxWidth.Items.Clear()
        'Load list of Widths

        For int32Width = 105 To 405 Step 5
            stringarrayWidth(int32Index) = int32Width
            comboboxWidth.Items.Add(stringarrayWidth(int32Index))
            int32Index = int32Index + 1
        Next

    End Sub
    Private Sub subLoadAspect()
        Dim int32Index As Integer = 0
        Dim int32Aspect As Integer

        comboboxAspect.Items.Clear()
        'Load list of Aspects
        For int32Aspect = 25 To 95 Step 5
            stringarrayAspect(int32Index) = int32Aspect
            comboboxAspect.Items.Add(stringarrayAspect(int32Index))
            int32Index = int32Index + 1
        Next

    End Sub
    Private Sub subLoadConstruction()

        comboboxConstruction.Items.Clear()

        ' The combobox shows the letter while the array holds the full name; subDispInfo expands
        ' the letters itself and does not read this array.
        stringarrayConstruction(0) = " "
        comboboxConstruction.Items.Add(" ")
        stringarrayConstruction(1) = "Bias belt"
        comboboxConstruction.Items.Add("B")
        stringarrayConstruction(2) = "Diagonal"
        comboboxConstruction.Items.Add("D")
        stringarrayConstruction(3) = "Radial"
        comboboxConstruction.Items.Add("R")


    End Sub
    Private Sub subLoadRimDiameter()
        Dim int32Index As Integer = 0
        Dim int32Rim As Integer
        comboboxRimDiameter.Items.Clear()
        'Load list of rim diameters
        For int32Rim = 10 To 32 Step 1
            stringarrayRimDiameter(int32Index) = int32Rim
            comboboxRimDiameter.Items.Add(stringarrayRimDiameter(int32Index))
            int32Index = int32Index + 1
        Next
    End Sub

    Private Sub subLoadLoadP()


        comboboxLoad.Items.Clear()
        'Load list of Passenger Load Indexes
        stringarrayLoadP(0) = " "
        comboboxLoad.Items.Add(" ")

        stringarrayLoadP(1) = "250 kg (550 lbs)"
        comboboxLoad.Items.Add("60")
        stringarrayLoadP(2) = "257 kg (567 lbs)"
        comboboxLoad.Items.Add("61")
        stringarrayLoadP(3) = "265 kg (584 lbs)"
        comboboxLoad.Items.Add("62")
        stringarrayLoadP(4) = "272 kg (600 lbs)"
        comboboxLoad.Items.Add("63")
        stringarrayLoadP(5) = "280 kg (620 lbs)"
        comboboxLoad.Items.Add("64")
        stringarrayLoadP(6) = "290 kg (640 lbs)"
        comboboxLoad.Items.Add("65")
        stringarrayLoadP(7) = "300 kg (660 lbs)"
        comboboxLoad.Items.Add("66")
        stringarrayLoadP(8) = "307 kg (677 lbs)"
        comboboxLoad.Items.Add("67")
        stringarrayLoadP(9) = "315 kg (694 lbs)"
        comboboxLoad.Items.Add("68")
        stringarrayLoadP(10) = "325 kg (717 lbs)"
        comboboxLoad.Items.Add("69")
        stringarrayLoadP(11) = "335 kg (739 lbs)"
        comboboxLoad.Items.Add("70")
        ' Setting index 0 raises comboboxLoad_SelectedIndexChanged, which resets the stored load
        ' and rebuilds the marking.
        comboboxLoad.SelectedIndex = 0
    End Sub

    Private Sub subLoadLoadLT()


        comboboxLoad.Items.Clear()
        'Load list of Light truck Load Indexes

        stringarrayLoadLT(0) = " "
        comboboxLoad.Items.Add(" ")

        ' Each letter item is paired with the number shown for it; slot 0 is the blank choice, and
        ' 12 letters fill slots 1 to 12.
        stringarrayLoadLT(1) = "2"
        comboboxLoad.Items.Add("A")
        stringarrayLoadLT(2) = "4"
        comboboxLoad.Items.Add("B")
        stringarrayLoadLT(3) = "6"
        comboboxLoad.Items.Add("C")
        stringarrayLoadLT(4) = "8"
        comboboxLoad.Items.Add("D")
        stringarrayLoadLT(5) = "10"
        comboboxLoad.Items.Add("E")
        stringarrayLoadLT(6) = "12"
        comboboxLoad.Items.Add("F")
        stringarrayLoadLT(7) = "14"
        comboboxLoad.Items.Add("G")
        stringarrayLoadLT(8) = "16"
        comboboxLoad.Items.Add("H")
        stringarrayLoadLT(9) = "18"
        comboboxLoad.Items.Add("J")
        stringarrayLoadLT(10) = "20"
        comboboxLoad.Items.Add("L")
        stringarrayLoadLT(11) = "22"
        comboboxLoad.Items.Add("M")
        stringarrayLoadLT(12) = "24"
        comboboxLoad.Items.Add("N")

        comboboxLoad.SelectedIndex = 0
    End Sub

    Private Sub subLoadSpeed()


        comboboxSpeed.Items.Clear()
        'Load list of Speed ratings

        stringarraySpeed(0) = " "
        comboboxSpeed.Items.Add(" ")

        ' Each code's text sits at the same position as its combobox item, and subDispInfo looks
        ' it up by that position. Slot 0 is the blank choice, and 30 codes follow.
        stringarraySpeed(1) = "5 km/h (3 mph)"
        comboboxSpeed.Items.Add("A1")
        stringarraySpeed(2) = "10 km/h (6 mph)"
        comboboxSpeed.Items.Add("A2")
        stringarraySpeed(3) = "15 km/h (9 mph)"
        comboboxSpeed.Items.Add("A3")
        stringarraySpeed(4) = "20 km/h (12 mph)"
        comboboxSpeed.Items.Add("A4")
        stringarraySpeed(5) = "25 km/h (16 mph)"
        comboboxSpeed.Items.Add("A5")
        stringarraySpeed(6) = "30 km/h (19 mph)"
        comboboxSpeed.Items.Add("A6")
        stringarraySpeed(7) = "35 km/h (22 mph)"
        comboboxSpeed.Items.Add("A7")
        stringarraySpeed(8) = "40 km/h (25 mph)"
        comboboxSpeed.Items.Add("A8")
        stringarraySpeed(9) = "50 km/h (31 mph)"
        comboboxSpeed.Items.Add("B")
        stringarraySpeed(10) = "60 km/h (37 mph)"
        comboboxSpeed.Items.Add("C")
        stringarraySpeed(11) = "65 km/h (40 mph)"
        comboboxSpeed.Items.Add("D")
        stringarraySpeed(12) = "70 km/h (43 mph)"
        comboboxSpeed.Items.Add("E")
        stringarraySpeed(13) = "80 km/h (50 mph)"
        comboboxSpeed.Items.Add("F")
        stringarraySpeed(14) = "90 km/h (56 mph)"
        comboboxSpeed.Items.Add("G")
        stringarraySpeed(15) = "210 km/h (130 mph)"
        comboboxSpeed.Items.Add("H")
        stringarraySpeed(16) = "100 km/h (62 mph)"
        comboboxSpeed.Items.Add("J")
        stringarraySpeed(17) = "110 km/h (68 mph)"
        comboboxSpeed.Items.Add("K")
        stringarraySpeed(18) = "120 km/h (75 mph)"
        comboboxSpeed.Items.Add("L")
        stringarraySpeed(19) = "130 km/h (81 mph)"
        comboboxSpeed.Items.Add("M")
        stringarraySpeed(20) = "140 km/h (87 mph)"
        comboboxSpeed.Items.Add("N")
        stringarraySpeed(21) = "150 km/h (94 mph)"
        comboboxSpeed.Items.Add("P")
        stringarraySpeed(22) = "160 km/h (100 mph)"
        comboboxSpeed.Items.Add("Q")
        stringarraySpeed(23) = "170 km/h (106 mph)"
        comboboxSpeed.Items.Add("R")
        stringarraySpeed(24) = "180 km/h (112 mph)"
        comboboxSpeed.Items.Add("S")
        stringarraySpeed(25) = "190 km/h (118 mph)"
        comboboxSpeed.Items.Add("T")
        stringarraySpeed(26) = "200 km/h (120 mph)"
        comboboxSpeed.Items.Add("U")
        stringarraySpeed(27) = "240 km/h (149 mph)"
        comboboxSpeed.Items.Add("V")
        stringarraySpeed(28) = "over 240 km/h (over 149 mph)"
        comboboxSpeed.Items.Add("Z")
        stringarraySpeed(29) = "270 km/h (168 mph)"
        comboboxSpeed.Items.Add("W")
        stringarraySpeed(30) = "300 km/h (186 mph)"
        comboboxSpeed.Items.Add("Y")
        comboboxSpeed.SelectedIndex = 0
    End Sub
    Private Sub subLoadConditions()


        comboboxConditions.Items.Clear()
        'Load list of Special Conditions

        stringarrayConditions(0) = " "
        comboboxConditions.Items.Add(" ")

        ' Two spellings share one description, so M+S and M&S give the same text.
        stringarrayConditions(1) = "Mud and Snow"
        comboboxConditions.Items.Add("M+S")
        stringarrayConditions(2) = "Mud and Snow"
        comboboxConditions.Items.Add("M&S")
        stringarrayConditions(3) = "Mud and Terrain"
        comboboxConditions.Items.Add("M+T")
        stringarrayConditions(4) = "Mud and Terrain"
        comboboxConditions.Items.Add("M&T")
        stringarrayConditions(5) = "Black Sidewall"
        comboboxConditions.Items.Add("BSW")
        stringarrayConditions(6) = "White Sidewall"
        comboboxConditions.Items.Add("WSW")
        stringarrayConditions(7) = "Outline White Lettering"
        comboboxConditions.Items.Add("OWL")
        stringarrayConditions(8) = "Raised White Lettering"
        comboboxConditions.Items.Add("RWL")
        stringarrayConditions(9) = "Black Serrated Letters"
        comboboxConditions.Items.Add("BSL")
        comboboxConditions.SelectedIndex = 0
    End Sub
    Private Function fncGetManuDate(DOT As String) As String
        ' The first two digits are the week with leading zeros removed, and the last two are
        ' appended to "20" for the year. Example: "0521" gives "Manufactured week 5 of year 2021".
        Return "Manufactured week " & DOT.Substring(0, 2).TrimStart("0"c) & " of year 20" & DOT.Substring(2, 2)
    End Function
End Class
