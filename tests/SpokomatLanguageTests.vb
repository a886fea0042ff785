Imports Spokomat

Public Class SpokomatLanguageTests
    Private ReadOnly f As Form1 = Start()

    <Fact>
    Public Sub EnglishAndBackSurvivingARestart()
        ' MySettings.Default is shared by every form the tests start, so the Finally block puts
        ' German back for the other tests.
        Dim settings = Spokomat.My.MySettings.Default
        Try
            f.EnglishToolStripMenuItem.PerformClick()
            Assert.True(f.EnglishToolStripMenuItem.Checked)
            Assert.False(f.DeutschToolStripMenuItem.Checked)
            Assert.Equal("Help", f.HelpToolStripMenuItem.Text)
            Assert.Equal("Elongation", f.TabControl1.TabPages(4).Text)
            Assert.StartsWith("How far", f.ToolTip1.GetToolTip(f.lbloffset))
            f.cmdcalc.PerformClick()
            ' These are the English status texts, with two spaces before the first missing item.
            Assert.StartsWith("Please enter all necessary parameters! Missing:  # Rim ERD", f.StatusBar1.Text)

            ' A second form from Start() reads the stored language, so it comes up in English
            ' without a click.
            Dim restarted = Start()
            Assert.Equal("Help", restarted.HelpToolStripMenuItem.Text)
            restarted.DeutschToolStripMenuItem.PerformClick()
            Assert.Equal("Hilfe", restarted.HelpToolStripMenuItem.Text)
            Assert.Equal("Längung", restarted.TabControl1.TabPages(4).Text)
            Assert.StartsWith("Wieviel", restarted.ToolTip1.GetToolTip(restarted.lbloffset))
            restarted.cmdcalc.PerformClick()
            Assert.StartsWith("Bitte alle notwendigen Parameter eingeben! Es fehlen:  # Felge ERD", restarted.StatusBar1.Text)
            ' Choosing German writes English back to 0.
            Assert.Equal(0, settings.English)
        Finally
            settings.English = 0
            settings.German = 1
        End Try
    End Sub
End Class
