Imports Spokomat

''' <summary>
''' Checks what Start() loads into the main form and how menu items and rim, hub, spoke and nipple
''' choices fill other fields.
''' </summary>
Public Class SpokomatStartTests
    Private ReadOnly f As Form1 = Start()

    <Fact>
    Public Sub StartLoadsDataAndAppliesSettings()
        ' The rim type list holds plain and custom rim types, and the hub and spoke lists are
        ' filled as well.
        Assert.Contains("622", f.cmbrimtype.Items.Cast(Of String))
        Assert.Contains("622 Custom", f.cmbrimtype.Items.Cast(Of String))
        Assert.Contains("HR Disc", f.cmbhubvrhr.Items.Cast(Of String))
        Assert.Contains("Sapim CX-Ray", f.cmbleftspokemodelpitch.Items.Cast(Of String))
        ' ComboBox1 and ComboBox2 hold the same number of entries.
        Assert.Equal(f.ComboBox1.Items.Count, f.ComboBox2.Items.Count)
        Assert.True(f.AdvancedModeToolStripMenuItem.Checked)
        Assert.Equal("Längung", f.TabControl1.TabPages(4).Text)
        Assert.True(f.DeutschToolStripMenuItem.Checked)
        ' The update dialog's owner is the main form.
        Assert.Same(f, Spokomat.My.MyProject.Forms.Dialog3.Owner)
    End Sub

    <Fact>
    Public Sub SetupMenuItemsStoreTheirCheckMarks()
        Dim settings = Spokomat.My.MySettings.Default
        Try
            ' Each of these menu items toggles its check mark and stores it as 0 or 1 in the
            ' settings.
            f.AutomatischeUpdatesToolStripMenuItem.PerformClick()
            Assert.Equal(0, settings.AutoUpdate)
            f.PopupInstallerToolStripMenuItem.PerformClick()
            Assert.Equal(0, settings.AutoInstallPopup)
            f.AdvancedModeToolStripMenuItem.PerformClick()
            Assert.Equal(0, settings.Advanced)
            ' Leaving advanced mode blanks the elongation tab's title and unchecks elongation;
            ' turning it on again restores the title.
            Assert.Equal("", f.TabControl1.TabPages(4).Text)
            Assert.False(f.chkspokeelongate.Checked)
            f.AdvancedModeToolStripMenuItem.PerformClick()
            Assert.Equal(1, settings.Advanced)
            Assert.Equal("Längung", f.TabControl1.TabPages(4).Text)
        Finally
            ' All three are set back to 1 because MySettings.Default is shared with later tests.
            settings.AutoUpdate = 1
            settings.AutoInstallPopup = 1
            settings.Advanced = 1
        End Try
    End Sub

    <Fact>
    Public Sub SettingsAreReadBackFromTheSavedFile()
        Dim settings = Spokomat.My.MySettings.Default
        ' UpdateUrl is kept so the test can show that Save and Reload leave it unchanged.
        Dim url = settings.UpdateUrl
        Try
            f.EnglishToolStripMenuItem.PerformClick()
            f.AdvancedModeToolStripMenuItem.PerformClick()
            f.AutomatischeUpdatesToolStripMenuItem.PerformClick()
            f.PopupInstallerToolStripMenuItem.PerformClick()
            f.SpendenToolStripMenuItem.PerformClick()
            ' Checking Form3's CheckBox1 before closing is expected to store Donate as 1.
            Spokomat.My.MyProject.Forms.Form3.CheckBox1.Checked = True
            Spokomat.My.MyProject.Forms.Form3.Close()
            ' Calling Save and then Reload shows that the values come back from the saved file and
            ' not from memory.
            settings.Save()
            settings.Reload()
            Assert.Equal({1, 0, 0, 0, 1}, {settings.English, settings.Advanced, settings.AutoUpdate, settings.AutoInstallPopup, settings.Donate})
            Assert.Equal(url, settings.UpdateUrl)

            Dim restarted = Start()
            Assert.Equal("Help", restarted.HelpToolStripMenuItem.Text)
            Assert.False(restarted.AdvancedModeToolStripMenuItem.Checked)
            ' In the restarted form, with advanced mode off, the tab at index 3 has an empty
            ' title.
            Assert.Equal("", restarted.TabControl1.TabPages(3).Text)
            Assert.False(restarted.PopupInstallerToolStripMenuItem.Checked)
            Assert.True(Spokomat.My.MyProject.Forms.Form3.CheckBox1.Checked)
        Finally
            ' Reset followed by Save writes the defaults back, so the file keeps none of this
            ' test's values.
            settings.Reset()
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub RimModelGivesErdWithItsAdd()
        Pick(f.cmbrimtype, "622")
        Pick(f.cmbrimmodel, "Mavic Open Pro")
        ' This rim model turns on the 3 mm add: 599 + 3 = 602, and unchecking it gives 599.
        Assert.True(f.chk3mmerd.Checked)
        Assert.Equal("602", f.txtrimerd.Text)
        Assert.Equal("634", f.txtrimod.Text)
        f.chk3mmerd.Checked = False
        Assert.Equal("599", f.txtrimerd.Text)
        Pick(f.cmbrimtype, "622 Disc")
        Pick(f.cmbrimmodel, "Ryde Trace Disc")
        ' Disc rims use the custom add instead, which gives 598.
        Assert.True(f.chkerdaddcustom.Checked)
        Assert.Equal("598", f.txtrimerd.Text)
        Pick(f.cmbrimtype, "622 Custom")
        ' A custom rim brings its own ERD and a weight of 500.
        Pick(f.cmbrimmodel, "Own rim 622")
        Assert.Equal("598", f.txtrimerd.Text)
        Assert.Equal("500", f.txtrimweight.Text)
    End Sub

    <Fact>
    Public Sub HubModelFillsTheFlangeFieldsOfEitherFormat()
        Pick(f.cmbhubvrhr, "HR")
        ' Picking a rear hub sets the default right tension of 1200.
        Assert.Equal("1200", f.txtrightspoketension.Text)
        Pick(f.cmbhubmodel, "Shimano FH-5800")
        Assert.Equal("35,2", f.txtleftwl2.Text)
        Assert.Equal("18,8", f.txtrightwr2.Text)
        Assert.Equal("2,6", f.txtlefthubhole.Text)
        Assert.True(f.chkflange2.Checked)
        ' In the old format the hub fills the flange-1 fields and the hub width and leaves WL2 at
        ' 0; another hub is picked first so that reselecting FH-5800 counts as a change.
        f.OldHubFormatToolStripMenuItem.PerformClick()
        Pick(f.cmbhubmodel, "DT Swiss 350 Road HR")
        Pick(f.cmbhubmodel, "Shimano FH-5800")
        Assert.Equal("35,2", f.txtleftwl1.Text)
        Assert.Equal("130", f.cmbhubwidth.Text)
        Assert.Equal("0", f.txtleftwl2.Text)
        Assert.True(f.chkflange1.Checked)
    End Sub

    <Fact>
    Public Sub HubAfterAStraightPullHubShowsItsOwnValues()
        Pick(f.cmbhubvrhr, "HR")
        ' A straight-pull hub checks straight pull and sets the cross to 2,5.
        Pick(f.cmbhubmodel, "DT Swiss 240 Straightpull HR")
        Assert.True(f.chkspokestraightpull.Checked)
        Assert.Equal("2,5", f.cmbleftlace.Text)
        ' A normal hub picked afterwards clears straight pull and shows its own hole and a flange
        ' extension of 0,1 instead of the straight-pull values.
        Pick(f.cmbhubmodel, "Shimano FH-5800")
        Assert.False(f.chkspokestraightpull.Checked)
        Assert.Equal("2,6", f.txtlefthubhole.Text)
        Assert.Equal(0.1D, f.numleftflangeext.Value)
    End Sub

    <Fact>
    Public Sub SpokeModelFillsBothSidesWhenCentral()
        ' With central spoking the chosen model also fills the right side, including ComboBox2,
        ' the width and the area.
        Pick(f.ComboBox1, "Sapim CX-Ray")
        Assert.Equal("170000", f.txtleftspokeemod.Text)
        Assert.True(f.chkleftspokeblade.Checked)
        Assert.Equal("1120", f.txtleftelastspoke.Text)
        Assert.Equal("Sapim CX-Ray", f.ComboBox2.Text)
        Assert.Equal("2,3", f.txtrightspokewidth.Text)
        Assert.Equal("1,63", f.txtrightspokearea.Text)
    End Sub

    <Fact>
    Public Sub StraightPullOnAndOffRestoresTheLace()
        f.cmbleftlace.Text = "3"
        f.cmbrightlace.Text = "2"
        ' Straight pull sets the hole to 0; unchecking it restores the crosses and the hole from
        ' before and discards the 2,5 typed in the meantime.
        f.chkspokestraightpull.Checked = True
        Assert.Equal("0", f.txtlefthubhole.Text)
        f.cmbleftlace.Text = "2,5"
        f.chkspokestraightpull.Checked = False
        Assert.Equal("3", f.cmbleftlace.Text)
        Assert.Equal("2", f.cmbrightlace.Text)
        Assert.Equal("2,5", f.txtlefthubhole.Text)
    End Sub

    <Fact>
    Public Sub NipplePresetsSetTheLengthCorrection()
        ' Nipple presets write a length correction for each side: AC gives −2 and DT Brass 16mm
        ' gives 2.
        Pick(f.cmbleftnipple, "AC")
        Assert.Equal("-2", f.txtresleftnipplelength.Text)
        Pick(f.cmbrightnipple, "AC")
        Assert.Equal("-2", f.txtresrightnipplelength.Text)
        Pick(f.cmbleftnipple, "DT Brass 16mm")
        Assert.Equal("2", f.txtresleftnipplelength.Text)
        ' Custom makes the correction field editable.
        Pick(f.cmbleftnipple, "Custom")
        Assert.False(f.txtresleftnipplelength.ReadOnly)
    End Sub
End Class
