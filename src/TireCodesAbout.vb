Public Class TireCodesAbout

    Private Sub TireCodesAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Show the assembly information.
        Me.Text = String.Format("About {0}", My.Application.Info.ProductName)
        labelProductName.Text = My.Application.Info.ProductName
        labelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        labelCopyright.Text = My.Application.Info.Copyright
        labelCompanyName.Text = My.Application.Info.CompanyName
    End Sub

    ''' <summary>
    ''' The about test checks IsDisposed after OK, so this Close is expected to dispose the window.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        'Closing modeless
        Me.Close()
    End Sub

End Class
