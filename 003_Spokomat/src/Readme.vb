''' <summary>
''' Shows Readme.txt from the program's folder.
''' </summary>
Public Class Readme

    Private Sub Readme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtreadme.Text = System.IO.File.ReadAllText(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Readme.txt"))
    End Sub
End Class
