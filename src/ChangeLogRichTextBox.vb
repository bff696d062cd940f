''' <summary>
''' Shows the change log, loaded as RTF from the program's resources when the window loads, and
''' closes the window when its close button is clicked.
''' </summary>
Public Class ChangeLogRichTextBox

    Private Sub ChangeLogRichTextBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.richtextboxChangeLog.Rtf = My.Resources.TireCodesChangeLog
    End Sub

    Private Sub buttonChangeLogClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles buttonChangeLogClose.Click
        Me.Close()
    End Sub

End Class
