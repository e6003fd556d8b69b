''' <summary>
''' Shows the program's name and version.
''' </summary>
Public Class FormAbout

    Private Sub FormAbout_Load(sender As Object, e As EventArgs) Handles Me.Load
        LabelName.Text = My.Application.Info.Title
        ' Version.ToString() writes all four parts, major.minor.build.revision, after the word
        ' Version.
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Close()
    End Sub
End Class
