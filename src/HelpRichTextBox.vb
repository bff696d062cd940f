' Loads the TireCodesHelp RTF resource into the rich text box when the form loads, and reports any
' failure in a message box. The close button only closes the form, while the OK and Cancel
' handlers set DialogResult first so a modal caller can read it.
Imports System.IO

Public Class HelpRichTextBox

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Closing modally
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Closing modally
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub HelpTextBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting Rtf parses the resource text, so malformed RTF throws here and is caught by
            ' the general handler below.
            Me.richtextboxHelp.Rtf = My.Resources.TireCodesHelp
        Catch EX As FileNotFoundException
            ' Unlike the general handler, this branch leaves the form open with an empty text box.
            System.Windows.Forms.MessageBox.Show("SiteDls Help File not found.", "No Help File", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch EX As Exception
            System.Windows.Forms.MessageBox.Show("Help File Error:  " & EX.ToString, "No Help", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
        End Try
    End Sub

    Private Sub buttonHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles buttonHelpClose.Click
        'Closing modeless
        Me.Close()
    End Sub

End Class
