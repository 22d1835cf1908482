''' <summary>
''' The box that Help shows: the program's title and version, read from its own assembly, and an
''' OK button that closes it.
''' </summary>
Public Class About
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TitleLabel.Text = My.Application.Info.Title
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub
End Class
