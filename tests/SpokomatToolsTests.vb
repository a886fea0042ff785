Imports System.IO
Imports Spokomat

''' <summary>
''' Exercises the tools opened from the main form's menus: hub converter, update check, quick and
''' paired calculators, donation, links and help.
''' </summary>
Public Class SpokomatToolsTests
    Private ReadOnly f As Form1 = Start()

    Public Sub New()
        ' The file named by STUB_OPENED collects what the form opens; deleting it for each test
        ' limits Opened() to this test's entries.
        File.Delete(Environment.GetEnvironmentVariable("STUB_OPENED"))
    End Sub

    <Fact>
    Public Sub HubOffsetConvertGivesWlWrAndOffset()
        ' The results match 130 / 2 = 65, WL = 65 − 30 = 35, WR = 65 − 45 = 20 and offset (35 −
        ' 20) / 2 = 7,5.
        f.NabeOffsetConvertToolStripMenuItem.PerformClick()
        Dim convert = Spokomat.My.MyProject.Forms.Form6
        convert.txtold.Text = "130"
        convert.txta.Text = "30"
        convert.txtb.Text = "45"
        convert.cmdconvert.PerformClick()
        Assert.Equal("35", convert.txtwl.Text)
        Assert.Equal("20", convert.txtwr.Text)
        Assert.Equal("7,5", convert.txtoffset.Text)
    End Sub

    <Fact>
    Public Sub UpdateCheckAgainstTheStandIn()
        ' The URL and AutoInstallPopup are restored in Finally because the settings are shared
        ' between tests.
        Dim url = Spokomat.My.MySettings.Default.UpdateUrl
        Try
            f.UpdateToolStripMenuItem.PerformClick()
            Assert.True(Spokomat.My.MyProject.Forms.Dialog3.Visible)
            Assert.StartsWith("Spokomat 1.1.0", Spokomat.My.MyProject.Forms.Dialog3.lblversioninfo.Text)
            ' Ticking the dialog's box turns the popup setting off and unchecks the main form's
            ' menu item.
            Spokomat.My.MyProject.Forms.Dialog3.chkdisableautoupdatenotification.Checked = True
            Assert.Equal(0, Spokomat.My.MySettings.Default.AutoInstallPopup)
            Assert.False(Spokomat.My.MyProject.Forms.Form1.PopupInstallerToolStripMenuItem.Checked)
            Dim same = Path.GetTempFileName()
            ' A local file holding the assembly's own version, opened through a file URI, is
            ' expected to report no new update.
            File.WriteAllText(same, GetType(Form1).Assembly.GetName().Version.ToString & vbLf & "same")
            Spokomat.My.MySettings.Default("UpdateUrl") = New Uri(same).AbsoluteUri
            Assert.Contains("There is no new update.", ClickForMessage(f.UpdateToolStripMenuItem))
            ' Nothing is expected to answer on port 9 of the loopback address, so the check shows
            ' an error message.
            Spokomat.My.MySettings.Default("UpdateUrl") = "http://127.0.0.1:9/version.txt"
            Assert.Contains("Something went wrong", ClickForMessage(f.UpdateToolStripMenuItem))
        Finally
            Spokomat.My.MySettings.Default("UpdateUrl") = url
            Spokomat.My.MySettings.Default.AutoInstallPopup = 1
        End Try
    End Sub

    <Fact>
    Public Sub QuickCalcAndPairedSpokingTools()
        f.QuickSpokeCalcToolStripMenuItem.PerformClick()
        ' With the calculator's preset fields the length comes out at 262,3.
        Spokomat.My.MyProject.Forms.Form2.cmdcalc.PerformClick()
        Assert.Equal(262.3, CDbl(Spokomat.My.MyProject.Forms.Form2.txtresspokelength.Text), 1)
        ' An unreadable cross leaves the previous result in place.
        Spokomat.My.MyProject.Forms.Form2.txtlace.Text = "x"
        Spokomat.My.MyProject.Forms.Form2.cmdcalc.PerformClick()
        Assert.Equal(262.3, CDbl(Spokomat.My.MyProject.Forms.Form2.txtresspokelength.Text), 1)
        f.PairedSpokingToolToolStripMenuItem.PerformClick()
        Assert.True(Spokomat.My.MyProject.Forms.Form4.Visible)
        ' The paired tool's preset inputs give a hub angle of 15,12 and a result of 2,29, and an
        ' empty spoke count keeps the last result.
        Spokomat.My.MyProject.Forms.Form4.btnpaircalc.PerformClick()
        Assert.Equal("15,12", Spokomat.My.MyProject.Forms.Form4.txthubangle.Text)
        Assert.Equal("2,29", Spokomat.My.MyProject.Forms.Form4.txtpairresult.Text)
        Spokomat.My.MyProject.Forms.Form4.txtpairspokes.Text = ""
        Spokomat.My.MyProject.Forms.Form4.btnpaircalc.PerformClick()
        Assert.Equal("2,29", Spokomat.My.MyProject.Forms.Form4.txtpairresult.Text)
    End Sub

    <Fact>
    Public Sub DonateNeedsAnAmount()
        f.SpendenToolStripMenuItem.PerformClick()
        Dim donate = Spokomat.My.MyProject.Forms.Form3
        ' With no amount selected, donating shows a message instead.
        donate.cmbamount.SelectedIndex = -1
        Assert.Contains("No valid amount", ClickForMessage(donate.cmddonate))
    End Sub

    <Fact>
    Public Sub LinksAndHelpButtons()
        f.OpenDataFolderToolStripMenuItem.PerformClick()
        ' Opening the data folder starts explorer.exe on the program's base directory.
        Assert.Contains("explorer.exe " & AppDomain.CurrentDomain.BaseDirectory, Opened())
        Assert.Contains("Breite Flanschaufnahme", ClickForMessage(New LinkClick(f.lblhubcor)))
        f.TabControl1.SelectedIndex = 1
        ' Tab 1 is selected first because this help button is on it.
        Assert.Contains("Achsbreite", ClickForMessage(f.cmdhubsize))
        ' The angle link opens Dialog2 with the title Speichenwinkel.
        Call New LinkClick(f.lblanglea).PerformClick()
        Assert.Equal("Speichenwinkel", Spokomat.My.MyProject.Forms.Dialog2.Text)
        Assert.True(Spokomat.My.MyProject.Forms.Dialog2.Visible)
    End Sub

    ''' <summary>A user's click on a link label.</summary>
    Private Class LinkClick
        Private ReadOnly link As LinkLabel
        Sub New(ByVal link As LinkLabel)
            Me.link = link
        End Sub
        Sub PerformClick()
            ' LinkLabel.OnLinkClicked is protected, so reflection calls it with the first link,
            ' which raises LinkClicked as a real click does.
            link.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        End Sub
    End Class
End Class
