''' <summary>
''' Title, version, copyright and description of the program, as the project file sets them.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbltitle.Text = My.Application.Info.Title
        lblversion.Text = "Version " & My.Application.Info.Version.ToString
        lblcopyright.Text = My.Application.Info.Copyright
        lbldescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
