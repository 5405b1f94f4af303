Public Class Justhideshow_About
    Private Sub Justhideshow_About_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Code to show the program's name and version
        NameLabel.Text = My.Application.Info.Title
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub
End Class
