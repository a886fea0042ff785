''' <summary>
''' Tells of a newer version. OK opens the download page, the folder of the update file on the
''' update server.
''' </summary>
Public Class Dialog3

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Process.Start(New Uri(New Uri(My.Settings.UpdateUrl), ".").ToString)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub chkdisableautoupdatenotification_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkdisableautoupdatenotification.CheckedChanged
        My.Settings.AutoInstallPopup = If(chkdisableautoupdatenotification.Checked, 0, 1)
        Form1.PopupInstallerToolStripMenuItem.Checked = Not chkdisableautoupdatenotification.Checked
    End Sub
End Class
