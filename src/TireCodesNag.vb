''' <summary>
''' Nag form whose one shown handler, Button1, simply closes the form.
''' </summary>
Public Class TireCodesNag

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
