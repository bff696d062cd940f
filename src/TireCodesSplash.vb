Public Class TireCodesSplash

    Private Sub TireCodesSplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Fill the labels from the assembly information; the module's timer closes the splash.
        labelProductName.Text = My.Application.Info.ProductName
        labelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        labelCopyright.Text = My.Application.Info.Copyright
    End Sub

End Class
