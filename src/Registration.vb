''' <summary>
''' Collects a licensee name and a registration code, and shows the serial number that the main
''' window holds. On Register it checks both inputs, writes name, serial and code under one
''' current-user registry key, and closes with DialogResult OK. A refused input only shows a message
''' and leaves the dialog open with nothing written. Cancel closes with DialogResult Cancel.
''' </summary>
Public Class Registration

    Private Const stringRegistryKey As String = "HKEY_CURRENT_USER\Software\ALRORIO Software\TireCodes"

    Private Sub Registration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'The serial number the main window holds.
        textboxSerial.Text = TireCodes.stringSerial
    End Sub

    Private Sub buttonRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonRegister.Click
        ' A name made only of spaces trims to empty and is refused here. This check runs before
        ' the code check, so only the name message shows when both inputs are bad.
        If textboxName.Text.Trim = "" Then
            MessageBox.Show("Please enter the licensee name.", "Registration", _
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Only the trimmed length is checked, not the characters. The tests expect 16, so a
        ' 15-character code such as "ABCDEFGHJKLMNPR" is refused.
        If textboxRegCode.Text.Trim.Length <> int32RegistrationKeyLength Then
            MessageBox.Show("The registration code must be " & int32RegistrationKeyLength & " characters long.", _
                            "Registration", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Store where TireCodes_Load reads them.
        My.Computer.Registry.SetValue(stringRegistryKey, "keyRegName", textboxName.Text.Trim)
        ' The serial is written as displayed, untrimmed, and it comes from TireCodes.stringSerial
        ' rather than from anything the user typed.
        My.Computer.Registry.SetValue(stringRegistryKey, "keySerial", textboxSerial.Text)
        My.Computer.Registry.SetValue(stringRegistryKey, "keyRegCode", textboxRegCode.Text.Trim)
        MessageBox.Show("Thank you. Your registration information has been saved.", "Registration", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The OK result is set only after all three values are stored, so an OK result means the
        ' registry holds them.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub buttonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonCancel.Click
        'Closing modally
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
