''' <summary>
''' Fills the about form's labels from the application's assembly information when the form loads,
''' and hands the update check to AppUpdate when the button is clicked.
''' </summary>
Public Class frmAbout
    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblAppName.Text = My.Application.Info.Title
        lblVersion.Text = My.Application.Info.Version.ToString
        lblCompanyName.Text = My.Application.Info.CompanyName
        lblCopy.Text = My.Application.Info.Copyright
        ' The label gets Version.Build, the third number of the version, as text.
        lblBuildDate.Text = My.Application.Info.Version.Build.ToString
    End Sub

    Private Sub buttonCheckForUpdate_Click(sender As Object, e As EventArgs) Handles buttonCheckForUpdate.Click
        AppUpdate.checkforupdate()
    End Sub
End Class
