' Fills the main form's inputs from catalogue records when the user picks a spoke, rim, hub or
' category, and handles the menu commands for helper windows, updates, settings, display mode and
' language. The category combos clear and refill their model lists through GetRims/GetRimsCustom
' and GetHubs/GetHubsCustom, taking the custom source whenever the category text contains
' "Custom". Choosing a model then copies the record found under the combo's text into text and
' check boxes. Rim selection keeps ERD data in the shared erdcache and erdaddcache fields, and hub
' selection ends by calling calcspokelength. Advanced and basic toggle the same control set and
' store the mode in My.Settings.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the left spoke record under the combo's text and mirrors every field into the
    ''' left-side controls. When the central-spoke box is checked, the right combo is set to the
    ''' same text first, so both sides take the same model.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If chkspokecentral.CheckState = CheckState.Checked Then
            ComboBox2.Text = ComboBox1.Text
        End If
        Dim leftspoke As structSpoke
        leftspoke = Spokes(ComboBox1.Text)
        txtleftspokeemod.Text = leftspoke.emod.ToString
        If leftspoke.Thickends = False Then
            chkleftspokethickends.Checked = False
        Else
            chkleftspokethickends.Checked = True
        End If
        txtleftspokeheadlength.Text = leftspoke.headlength.ToString
        txtleftspokeendlength.Text = leftspoke.endlength.ToString
        txtleftspokeheadsquare.Text = leftspoke.headsquare.ToString
        txtleftspokeendsquare.Text = leftspoke.endsquare.ToString
        txtleftspokemidsquare.Text = leftspoke.midsquare.ToString
        txtleftspokewidth.Text = leftspoke.middlewith.ToString
        txtleftspokethick.Text = leftspoke.middlethick.ToString
        txtleftspokeweight.Text = leftspoke.weight.ToString
        txtleftspokevendortension.Text = leftspoke.vendortension.ToString
        ' The elastic value is the vendor tension times 0.85 for names containing "DT" or times
        ' 0.7 for names containing "Sapim", rounded to two places. For example, 2000 gives 1700 or
        ' 1400. It parses the text box just written rather than the record field. Any other name
        ' leaves the previous text unchanged.
        If ComboBox1.Text.Contains("DT") Then
            txtleftelastspoke.Text = Math.Round(CDbl(txtleftspokevendortension.Text) * 0.85, 2)
        ElseIf ComboBox1.Text.Contains("Sapim") Then
            txtleftelastspoke.Text = Math.Round(CDbl(txtleftspokevendortension.Text) * 0.7, 2)
        End If
        chkleftspokeblade.Checked = leftspoke.bladed
    End Sub

    ''' <summary>
    ''' Right-side counterpart of ComboBox1's handler. It has no central-spoke coupling, so choosing
    ''' a right spoke never changes the left side.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Dim rightspoke As structSpoke
        rightspoke = Spokes(ComboBox2.Text)
        txtrightspokeemod.Text = rightspoke.emod.ToString
        If rightspoke.Thickends = False Then
            chkrightspokethickends.Checked = False
        Else
            chkrightspokethickends.Checked = True
        End If
        txtrightspokeheadlength.Text = rightspoke.headlength.ToString
        txtrightspokeendlength.Text = rightspoke.endlength.ToString
        txtrightspokeheadsquare.Text = rightspoke.headsquare.ToString
        txtrightspokeendsquare.Text = rightspoke.endsquare.ToString
        txtrightspokemidsquare.Text = rightspoke.midsquare.ToString
        txtrightspokewidth.Text = rightspoke.middlewith.ToString
        txtrightspokethick.Text = rightspoke.middlethick.ToString
        txtrightspokeweight.Text = rightspoke.weight.ToString
        txtrightspokevendortension.Text = rightspoke.vendortension.ToString
        If ComboBox2.Text.Contains("DT") Then
            txtrightelastspoke.Text = Math.Round(CDbl(txtrightspokevendortension.Text) * 0.85, 2)
        ElseIf ComboBox2.Text.Contains("Sapim") Then
            txtrightelastspoke.Text = Math.Round(CDbl(txtrightspokevendortension.Text) * 0.7, 2)
        End If
        chkrightspokeblade.Checked = rightspoke.bladed
    End Sub

    ''' <summary>
    ''' Resets the rim fields before the lookup so a record without a comment or an ERD addition
    ''' doesn't keep the previous rim's values.
    ''' </summary>
    Private Sub cmbrimmodel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrimmodel.SelectedIndexChanged

        txtrimcomment.Text = ""
        txtrimcomment.ReadOnly = True
        chkcustomrim.Checked = False
        txtrimerd.ReadOnly = True
        chk3mmerd.Enabled = True
        chkerdaddcustom.Enabled = True
        txterdaddcustom.Text = ""
        txtrimerd.Text = 0
        txtrimweight.Text = 0
        numleftoffset.Value = 0
        numrightoffset.Value = 0

        ' The category text, not the model name, decides whether the record comes from RimsCustom
        ' or Rims. Both branches fill the same fields the same way.
        If cmbrimtype.Text.Contains("Custom") Then
            Dim rim As structRim
            rim = RimsCustom(cmbrimmodel.Text)
            txtrimweight.Text = rim.Weight.ToString
            erdcache = rim.ERD
            erdaddcache = rim.ERDadd
            ' An ERDadd of exactly 3 ticks the 3 mm box, any other nonzero value ticks the
            ' custom-add box and shows the value, and zero clears both. This branch therefore
            ' checks at most one of the two boxes.
            If rim.ERDadd = 3 Then
                chk3mmerd.Checked = True
                chkerdaddcustom.Checked = False
            ElseIf rim.ERDadd > 0 Or rim.ERDadd < 0 Then
                chkerdaddcustom.Checked = True
                chk3mmerd.Checked = False
                txterdaddcustom.Text = rim.ERDadd
            Else
                chkerdaddcustom.Checked = False
                chk3mmerd.Checked = False
                txterdaddcustom.Text = ""
            End If
            txtrimcomment.Text = rim.Comment
            txtrimheight.Text = rim.Rimheight.ToString
        Else
            Dim rim As structRim
            rim = Rims(cmbrimmodel.Text)
            txtrimweight.Text = rim.Weight.ToString
            erdcache = rim.ERD
            erdaddcache = rim.ERDadd
            If rim.ERDadd = 3 Then
                chk3mmerd.Checked = True
                chkerdaddcustom.Checked = False
            ElseIf rim.ERDadd > 0 Or rim.ERDadd < 0 Then
                chkerdaddcustom.Checked = True
                chk3mmerd.Checked = False
                txterdaddcustom.Text = rim.ERDadd
            Else
                chkerdaddcustom.Checked = False
                chk3mmerd.Checked = False
                txterdaddcustom.Text = ""
            End If
            txtrimcomment.Text = rim.Comment
            txtrimheight.Text = rim.Rimheight.ToString
        End If

        ' The shown ERD starts as the cached base and is replaced if either add box is checked.
        ' For example, ERD 540 with ERDadd 3 shows 543, and with ERDadd -2 it shows 538. Both sums
        ' use the cached values, not the text boxes.
        txtrimerd.Text = erdcache.ToString

        If chk3mmerd.CheckState = CheckState.Checked Then
            txtrimerd.Text = (erdcache + 3).ToString
        End If

        If chkerdaddcustom.CheckState = CheckState.Checked Then
            txtrimerd.Text = (erdcache + erdaddcache).ToString
        End If

    End Sub

    ''' <summary>
    ''' Runs only when a hub category is selected, so clearing the model list with an empty category
    ''' skips the whole reload.
    ''' </summary>
    Private Sub cmbhubmodel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbhubmodel.SelectedIndexChanged

        If cmbhubvrhr.Text <> "" Then

            ' These defaults apply before the record is read, so fields the record doesn't set
            ' never keep the previous hub's values. Straight-pull is cleared first so its defaults
            ' come before them.
            chkspokestraightpull.Checked = False
            chkflange1.Checked = False
            chkflange2.Checked = True
            chkhubcustom.Checked = False
            txtlefthubcor.Text = 0
            txtrighthubcor.Text = 0
            txthubweight.Text = 0
            txthubcomment.Text = ""
            numleftflangeext.Value = 0.1
            numrightflangeext.Value = 0.1

            ' A category containing "Custom" reads from HubsCustom, otherwise from Hubs. Both
            ' branches apply the record identically.
            If cmbhubvrhr.Text.Contains("Custom") Then
                Dim hub As structHub
                hub = HubsCustom(cmbhubmodel.Text)
                txtlefttk.Text = hub.PCDleft.ToString
                txtrighttk.Text = hub.PCDright.ToString
                ' The OldHubFormat menu state decides which flange pair receives WL/WR. When it is
                ' checked, the flange-1 fields and hub width (OLD) are filled. When it is
                ' unchecked, the flange-2 fields are filled and the width is blanked. The other
                ' pair is zeroed, so only one pair carries distances.
                If OldHubFormatToolStripMenuItem.CheckState = CheckState.Unchecked Then
                    cmbhubwidth.Text = ""
                    chkflange1.Checked = False
                    chkflange2.Checked = True
                    txtleftwl1.Text = 0
                    txtrightwr1.Text = 0
                    txtleftwl2.Text = hub.WL.ToString
                    txtrightwr2.Text = hub.WR.ToString
                Else
                    cmbhubwidth.Text = hub.OLD.ToString
                    chkflange1.Checked = True
                    chkflange2.Checked = False
                    txtleftwl2.Text = 0
                    txtrightwr2.Text = 0
                    txtleftwl1.Text = hub.WL.ToString
                    txtrightwr1.Text = hub.WR.ToString
                End If
                txtlefthubhole.Text = hub.HoleL.ToString
                txtrighthubhole.Text = hub.HoleR.ToString
                txthubweight.Text = hub.Weight.ToString
                txthubcomment.Text = hub.Comment
                chkspokestraightpull.Checked = hub.Straightpull
                ' Lace counts are copied only for straight-pull hubs and only when the value isn't
                ' 99. Otherwise the current lace selection stays.
                If hub.LaceLeft <> 99 AndAlso hub.Straightpull = True Then
                    cmbleftlace.Text = hub.LaceLeft.ToString
                End If
                If hub.LaceRight <> 99 AndAlso hub.Straightpull = True Then
                    cmbrightlace.Text = hub.LaceRight.ToString
                End If
                txtlefthubcor.Text = hub.StraightCorrL.ToString
                txtrighthubcor.Text = hub.StraightCorrR.ToString
                ' Called after all hub fields are written, so the length calculation sees the new
                ' hub's values rather than a mix.
                calcspokelength()
            Else
                Dim hub As structHub
                hub = Hubs(cmbhubmodel.Text)
                txtlefttk.Text = hub.PCDleft.ToString
                txtrighttk.Text = hub.PCDright.ToString
                If OldHubFormatToolStripMenuItem.CheckState = CheckState.Unchecked Then
                    cmbhubwidth.Text = ""
                    chkflange1.Checked = False
                    chkflange2.Checked = True
                    txtleftwl1.Text = 0
                    txtrightwr1.Text = 0
                    txtleftwl2.Text = hub.WL.ToString
                    txtrightwr2.Text = hub.WR.ToString
                Else
                    cmbhubwidth.Text = hub.OLD.ToString
                    chkflange1.Checked = True
                    chkflange2.Checked = False
                    txtleftwl2.Text = 0
                    txtrightwr2.Text = 0
                    txtleftwl1.Text = hub.WL.ToString
                    txtrightwr1.Text = hub.WR.ToString
                End If
                txtlefthubhole.Text = hub.HoleL.ToString
                txtrighthubhole.Text = hub.HoleR.ToString
                txthubweight.Text = hub.Weight.ToString
                txthubcomment.Text = hub.Comment
                chkspokestraightpull.Checked = hub.Straightpull
                If hub.LaceLeft <> 99 AndAlso hub.Straightpull = True Then
                    cmbleftlace.Text = hub.LaceLeft.ToString
                End If
                If hub.LaceRight <> 99 AndAlso hub.Straightpull = True Then
                    cmbrightlace.Text = hub.LaceRight.ToString
                End If
                txtlefthubcor.Text = hub.StraightCorrL.ToString
                txtrighthubcor.Text = hub.StraightCorrR.ToString
                calcspokelength()
            End If

            ' Falls back to a left lace of 3 if nothing is selected after loading, e.g. for a hub
            ' without straight-pull lace data.
            If cmbleftlace.Text = "" Then
                cmbleftlace.Text = 3
            End If
            ' The hub-change warning is appended, not assigned, so each hub change adds another
            ' copy to the status bar text.
            warnmessage = warnmessage + warnhubchange
            StatusBar1.Text = warnmessage

        End If
    End Sub

    ''' <summary>
    ''' Handles both TextChanged and SelectedIndexChanged, so one selection can run it twice.
    ''' Clearing the list first keeps models of the previous type from remaining.
    ''' </summary>
    Private Sub cmbrimtype_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrimtype.TextChanged, cmbrimtype.SelectedIndexChanged

        cmbrimmodel.Items.Clear()
        If cmbrimtype.Text.Contains("Custom") Then
            GetRimsCustom(cmbrimtype.Text, IniFileCustom)
        Else
            GetRims(cmbrimtype.Text, IniFile)
        End If

        ' Order matters: a "Disc" name also contains its size, so the Disc test must come before
        ' the plain one. For example, "622 Disc" gives 633 and "622" gives 634. "27.5" or "584"
        ' gives 595, and text matching none of the tests gives 0.
        If (cmbrimtype.Text.Contains("559") And cmbrimtype.Text.Contains("Disc")) Then
            txtrimod.Text = 570
        ElseIf (cmbrimtype.Text.Contains("559")) Then
            txtrimod.Text = 571
        ElseIf (cmbrimtype.Text.Contains("571")) Then
            txtrimod.Text = 583
        ElseIf (cmbrimtype.Text.Contains("622") AndAlso cmbrimtype.Text.Contains("Disc")) Then
            txtrimod.Text = 633
        ElseIf (cmbrimtype.Text.Contains("622")) Then
            txtrimod.Text = 634
        ElseIf (cmbrimtype.Text.Contains("27.5") Or cmbrimtype.Text.Contains("584")) Then
            txtrimod.Text = 595
        ElseIf (cmbrimtype.Text.Contains("406")) Then
            txtrimod.Text = 418
        Else
            txtrimod.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' Refills the hub list for the chosen category and presets the right spoke tension. Custom
    ''' categories match by substring, with "VR" tested first (800), then "HR" (1200). Built-in
    ''' categories match exact names: "VR Disc" gives 800, and "HR Disc", "HR" or "VR" give 1200.
    ''' Any other text leaves the tension as it was.
    ''' </summary>
    Private Sub cmbhubvrhr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbhubvrhr.SelectedIndexChanged

        cmbhubmodel.Items.Clear()
        If cmbhubvrhr.Text.Contains("Custom") Then
            GetHubsCustom(cmbhubvrhr.Text, IniFileCustom)
            If cmbhubvrhr.Text.Contains("VR") Then
                txtrightspoketension.Text = 800
            ElseIf cmbhubvrhr.Text.Contains("HR") Then
                txtrightspoketension.Text = 1200
            End If
        Else
            GetHubs(cmbhubvrhr.Text, IniFile)
            If cmbhubvrhr.Text = "VR Disc" Then
                txtrightspoketension.Text = 800
            ElseIf cmbhubvrhr.Text = "HR Disc" Or cmbhubvrhr.Text = "HR" Or cmbhubvrhr.Text = "VR" Then
                txtrightspoketension.Text = 1200
            End If
        End If
    End Sub

    ''' <summary>
    ''' With central spokes checked, the right count follows the left before the total is formed.
    ''' </summary>
    Private Sub cmbleftspokecount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbleftspokecount.SelectedIndexChanged

        If chkspokecentral.CheckState = CheckState.Checked Then
            cmbrightspokecount.Text = cmbleftspokecount.Text
        End If

        ' These are string comparisons with "0", so empty text fails and no total is written. With
        ' 16 and 16 the rim hole field becomes 32.
        If cmbleftspokecount.Text > "0" And cmbrightspokecount.Text > "0" Then
            cmbrimhole2.Text = CDbl(cmbleftspokecount.Text) + CDbl(cmbrightspokecount.Text)
        End If

    End Sub

    ''' <summary>
    ''' Opens the helper window modelessly through its default instance, so the main form stays
    ''' usable.
    ''' </summary>
    Private Sub NabeOffsetConvertToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NabeOffsetConvertToolStripMenuItem.Click
        Form6.Show()
    End Sub

    Private Sub QuickSpokeCalcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickSpokeCalcToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub SpendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpendenToolStripMenuItem.Click
        Form3.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub ReadmeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadmeToolStripMenuItem.Click
        Readme.Show()
    End Sub

    ''' <summary>
    ''' Web_Update.Main runs first and leaves its result in Updatecheck. "nope" gives an info box,
    ''' "yes" opens Dialog3 with Versioninfo, and any other value shows an error box.
    ''' </summary>
    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        Web_Update.Main()
        If Updatecheck = "nope" Then
            MessageBox.Show("There is no new update.", "Update")
        ElseIf Updatecheck = "yes" Then
            Dialog3.Show()
            Dialog3.lblversioninfo.Text = Versioninfo
        Else
            MessageBox.Show("Something went wrong checking update!", "Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Stores the menu item's check state as 1 or 0 in the AutoUpdate setting.
    ''' </summary>
    Private Sub AutomatischeUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutomatischeUpdatesToolStripMenuItem.Click
        'Setting von 0 auf 1 umstellen
        If AutomatischeUpdatesToolStripMenuItem.CheckState = CheckState.Checked Then
            My.Settings.AutoUpdate = 1
        Else
            My.Settings.AutoUpdate = 0
        End If
    End Sub

    ''' <summary>
    ''' Same mapping for the installer popup setting.
    ''' </summary>
    Private Sub PopupInstallerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupInstallerToolStripMenuItem.Click
        'Setting von 0 auf 1 umstellen
        If PopupInstallerToolStripMenuItem.CheckState = CheckState.Checked Then
            My.Settings.AutoInstallPopup = 1
        Else
            My.Settings.AutoInstallPopup = 0
        End If
    End Sub

    ''' <summary>
    ''' Opens Explorer at the application's base directory, where the program's files sit.
    ''' </summary>
    Private Sub OpenDataFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenDataFolderToolStripMenuItem.Click
        Process.Start("explorer.exe", AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    ''' <summary>
    ''' Saves mode 1 and names tabs 3, 4 and 6 (zero-based, so at least seven pages are needed). It
    ''' shows the extra rim, spoke and offset controls and turns spoke elongation on.
    ''' </summary>
    Private Sub Advanced()
        My.Settings.Advanced = 1
        'Tab umbennen
        TabControl1.TabPages(3).Text = "Nippel"
        TabControl1.TabPages(4).Text = "Längung"
        TabControl1.TabPages(6).Text = "SoundTensio"
        'Elemente einblenden
        lblrimcompression.Visible = True
        txtrimcompression.Visible = True
        Label31.Visible = True
        lblspokehead.Visible = True
        txtleftspokehead.Visible = True
        txtrightspokehead.Visible = True
        txtleftspokedistance.Visible = True
        txtrightspokedistance.Visible = True
        Label13.Visible = True
        Label18.Visible = True
        chk3mmerd.Visible = True
        chkerdaddcustom.Visible = True
        numleftoffset.Visible = True
        numrightoffset.Visible = True
        lbloffset.Visible = True
        lbloffsetmm1.Visible = True
        lbloffsetmm2.Visible = True
        chkspokeelongate.Checked = True
        Label12.Visible = True
        GroupBox9.Visible = True
        GroupBox8.Visible = True
        GroupBox2.Visible = True
        GroupBox5.Visible = True
        GroupBox10.Visible = True
        GroupBox12.Visible = True
    End Sub

    ''' <summary>
    ''' Reverses Advanced: it saves mode 0, blanks the same tab titles and hides the same controls.
    ''' It also hides GroupBox11 and clears straight-pull and elongation; Advanced turns elongation
    ''' back on but leaves GroupBox11 and straight-pull untouched.
    ''' </summary>
    Private Sub basic()
        My.Settings.Advanced = 0
        'Tab umbennen
        TabControl1.TabPages(3).Text = ""
        TabControl1.TabPages(4).Text = ""
        TabControl1.TabPages(6).Text = ""
        'Elemente ausblenden
        lblrimcompression.Visible = False
        txtrimcompression.Visible = False
        Label31.Visible = False
        lblspokehead.Visible = False
        txtleftspokehead.Visible = False
        txtrightspokehead.Visible = False
        txtleftspokedistance.Visible = False
        txtrightspokedistance.Visible = False
        Label13.Visible = False
        Label18.Visible = False
        chk3mmerd.Visible = False
        chkerdaddcustom.Visible = False
        numleftoffset.Visible = False
        numrightoffset.Visible = False
        lbloffset.Visible = False
        lbloffsetmm1.Visible = False
        lbloffsetmm2.Visible = False
        GroupBox11.Visible = False
        Label12.Visible = False
        chkspokestraightpull.Checked = False
        chkspokeelongate.Checked = False
        GroupBox9.Visible = False
        GroupBox8.Visible = False
        GroupBox2.Visible = False
        GroupBox5.Visible = False
        GroupBox10.Visible = False
        GroupBox12.Visible = False
    End Sub

    ''' <summary>
    ''' The item's check state after the click chooses the mode, so the menu tick and the stored
    ''' setting stay in step.
    ''' </summary>
    Private Sub AdvancedModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedModeToolStripMenuItem.Click
        If AdvancedModeToolStripMenuItem.CheckState = CheckState.Checked Then
            Advanced()
        Else
            basic()
        End If
    End Sub

    ''' <summary>
    ''' Applies German texts and sets both language flags, so exactly one of them is 1.
    ''' </summary>
    Private Sub DeutschToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeutschToolStripMenuItem.Click
        Langde()
        My.Settings.English = 0
        My.Settings.German = 1
    End Sub

    ''' <summary>
    ''' English counterpart; it sets the flags the other way round.
    ''' </summary>
    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        Langen()
        My.Settings.English = 1
        My.Settings.German = 0
    End Sub

End Class
