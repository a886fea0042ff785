''' <summary>
''' Asks the update address for the newest version. The answer is a text file: the version on its
''' first line, the text for Dialog3 on the lines after it.
''' </summary>
Public Module Web_Update
    Public Updatecheck As String
    Public Versioninfo As String

    ''' <summary>Sets Updatecheck to "yes" or "nope"; on any failure it stays empty.</summary>
    Public Sub Main()
        Updatecheck = ""
        Try
            Dim reply = New System.Net.WebClient With {.Encoding = System.Text.Encoding.UTF8}.DownloadString(My.Settings.UpdateUrl)
            Dim lines = reply.Split(New String() {vbCrLf, vbLf}, 2, StringSplitOptions.None)
            Versioninfo = If(lines.Length > 1, lines(1).Trim(), "")
            If New Version(lines(0).Trim()) > My.Application.Info.Version Then
                Updatecheck = "yes"
            Else
                Updatecheck = "nope"
            End If
        Catch ex As Exception
        End Try
    End Sub
End Module
