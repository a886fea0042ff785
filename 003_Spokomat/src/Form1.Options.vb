' Handles the wheel form's option checkboxes and combo boxes. It also holds calckgright, which
' turns the right-side pitch fields into a tension figure. Most handlers show, hide, enable or
' lock related inputs and load default values when an option changes. Several handlers set another
' control's Checked property, and that control's CheckedChanged handler then runs at once, so one
' click can cascade through other handlers and the order of assignments decides which value is
' left. State kept between calls lives in form fields such as laceleftbuffer, lacerightbuffer,
' erdcache, the nipple overspoke values, rightkglineardensity and warnmessage.
Imports System.Drawing.Text
Imports System.Resources

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Linear density is weight over length. The result is 4 × (adjusted pitch)² × (free length /
    ''' 1000)² × density / 9.80665, which is the string-vibration tension relation divided by
    ''' standard gravity, rounded to a whole number. It writes only txtrightkgpitch and the
    ''' rightkglineardensity field.
    ''' </summary>
    Public Sub calckgright()
        ' These tests compare text with "0" as strings, not numbers. Empty text, "0", and anything
        ' starting with "-" or "." fail, and the output becomes 0, while "10" passes because "1"
        ' sorts after "0". Text that passes but is not a number, such as "a5", reaches CDbl, which
        ' throws InvalidCastException; CDbl parses with the current culture.
        If txtrightspokelengthpitch.Text > "0" And txtrightspokeweightpitch2.Text > "0" And txtrightspokepitch.Text > "0" And txtrightfreepitch.Text > "0" Then
            ' Kept in a form field, not a local; it is overwritten only when all four inputs pass
            ' the test above, otherwise the previous value stays.
            rightkglineardensity = CDbl(txtrightspokeweightpitch2.Text) / CDbl(txtrightspokelengthpitch.Text)
            If (txtrightfreepitch.Text > "0") Then
                If chkrightspokethickends.Checked Then
                    ' With thick ends the pitch is divided by 1.05 before squaring, otherwise it
                    ' is multiplied by 1.02. Example: weight 10 and length 300 give density 1/30;
                    ' pitch 400 and free length 250 give (400/1.05)² ≈ 145125, × 4 × 0.0625 ≈
                    ' 36281, ÷ 30 ≈ 1209.4, ÷ 9.80665 ≈ 123.3, shown as 123.
                    txtrightkgpitch.Text = Math.Round(4 * ((CDbl(txtrightspokepitch.Text) / 1.05) ^ 2) * ((CDbl(txtrightfreepitch.Text) / 1000) ^ 2) * rightkglineardensity / 9.80665, 0)
                Else
                    ' Same inputs without thick ends: (400 × 1.02)² = 166464, × 4 × 0.0625 =
                    ' 41616, ÷ 30 = 1387.2, ÷ 9.80665 ≈ 141.5, shown as 141. Math.Round without a
                    ' mode sends an exact .5 to the even whole number.
                    txtrightkgpitch.Text = Math.Round(4 * ((CDbl(txtrightspokepitch.Text) * 1.02) ^ 2) * ((CDbl(txtrightfreepitch.Text) / 1000) ^ 2) * rightkglineardensity / 9.80665, 0)
                End If
            Else
                txtrightkgpitch.Text = 0
            End If


        Else
            ' The integer 0 is converted to the text "0"; rightkglineardensity keeps its earlier
            ' value.
            txtrightkgpitch.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Checking shows and unlocks WL1/WR1 and locks WL2/WR2. Unchecking does nothing here;
    ''' switching back is done by chkflange2's handler.
    ''' </summary>
    Private Sub chkflange1_CheckedChanged(sender As Object, e As EventArgs) Handles chkflange1.CheckedChanged
        If chkflange1.CheckState = CheckState.Checked Then
            txtleftwl1.Visible = True
            txtrightwr1.Visible = True
            ' This raises chkflange2's handler; if that box was checked, its Else branch
            ' re-enables cmbhubwidth, which this handler never touches directly.
            chkflange2.Checked = False
            txtleftwl1.ReadOnly = False
            txtrightwr1.ReadOnly = False
            txtleftwl2.ReadOnly = True
            txtrightwr2.ReadOnly = True
        End If

    End Sub

    ''' <summary>
    ''' Checking clears and disables cmbhubwidth, hides and locks WL1/WR1, and unlocks WL2/WR2.
    ''' Unchecking only re-enables cmbhubwidth, so the text cleared earlier is not restored.
    ''' </summary>
    Private Sub chkflange2_CheckedChanged(sender As Object, e As EventArgs) Handles chkflange2.CheckedChanged
        If chkflange2.CheckState = CheckState.Checked Then
            cmbhubwidth.Text = ""
            cmbhubwidth.Enabled = False
            ' This raises chkflange1's handler, but that handler acts only on Checked, so the two
            ' handlers do not call each other back and forth.
            chkflange1.Checked = False
            txtleftwl1.ReadOnly = True
            txtrightwr1.ReadOnly = True
            txtleftwl2.ReadOnly = False
            txtrightwr2.ReadOnly = False
            txtleftwl1.Visible = False
            txtrightwr1.Visible = False
        Else
            cmbhubwidth.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows both group boxes only while the box is checked; nothing is recalculated here.
    ''' </summary>
    Private Sub chkspokeelongate_CheckedChanged(sender As Object, e As EventArgs) Handles chkspokeelongate.CheckedChanged
        If chkspokeelongate.CheckState = CheckState.Unchecked Then
            GroupBoxLength.Visible = False
            GroupBox5.Visible = False
        Else
            GroupBoxLength.Visible = True
            GroupBox5.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' While straight pull is on, the lace values are stored in laceleftbuffer and lacerightbuffer;
    ''' 99 in a buffer means nothing is stored.
    ''' </summary>
    Private Sub chkspokestraightpull_CheckedChanged(sender As Object, e As EventArgs) Handles chkspokestraightpull.CheckedChanged
        If chkspokestraightpull.CheckState = CheckState.Unchecked Then

            ' A stored value is written back to its combo box and the buffer returns to 99, so a
            ' second uncheck without a check in between writes nothing.
            If laceleftbuffer <> 99 Then
                cmbleftlace.Text = laceleftbuffer
                laceleftbuffer = 99
            End If

            If lacerightbuffer <> 99 Then
                cmbrightlace.Text = lacerightbuffer
                lacerightbuffer = 99
            End If

            lblhubcor.Visible = False
            Label22.Visible = False
            Label26.Visible = False
            lblhubelongation.Visible = True
            Label113.Visible = True
            Label114.Visible = True
            txtlefthubcor.Visible = False
            txtrighthubcor.Visible = False
            ' The hub hole text is built from "2", Separator and "5", so its middle mark is
            ' whatever Separator holds.
            txtlefthubhole.Text = "2" & Separator & "5"
            txtrighthubhole.Text = "2" & Separator & "5"
            numleftflangeext.Visible = True
            ' NumericUpDown.Value throws ArgumentOutOfRangeException outside the control's Minimum
            ' and Maximum, so the defaults 1.0 and 3.2 must stay within the ranges set on these
            ' controls.
            numleftflangeext.Value = 1.0D
            numrightflangeext.Visible = True
            numrightflangeext.Value = 1.0D
            numflangewidth.Value = 3.2
            lblflangewidth.Visible = True
            numflangewidth.Visible = True
            Label1.Visible = True
            Label191.Visible = False
        Else

            ' The lace text is saved only if it compares as a string at or above "0". "3" is
            ' saved, "-1" is skipped and leaves the buffer as it was, and empty text is skipped
            ' here and then stored as 3 by the lines below.
            If cmbleftlace.Text >= "0" Then
                laceleftbuffer = cmbleftlace.Text
            End If
            If cmbrightlace.Text >= "0" Then
                lacerightbuffer = cmbrightlace.Text
            End If
            If cmbleftlace.Text = "" Then laceleftbuffer = 3
            If cmbrightlace.Text = "" Then lacerightbuffer = 3
            lblhubcor.Visible = True
            Label22.Visible = True
            Label26.Visible = True
            lblhubelongation.Visible = False
            Label113.Visible = False
            Label114.Visible = False
            txtlefthubcor.Visible = True
            txtrighthubcor.Visible = True
            ' The hub hole, flange extensions, flange width and head-side boxes are zeroed or
            ' cleared without being saved, so turning straight pull off reloads fixed defaults
            ' rather than earlier entries.
            txtlefthubhole.Text = 0
            txtrighthubhole.Text = 0
            numleftflangeext.Visible = False
            numleftflangeext.Value = 0
            numrightflangeext.Visible = False
            numrightflangeext.Value = 0
            numflangewidth.Value = 0
            chkleftheadinside.Checked = False
            chkrightheadinside.Checked = False
            chkleftheadoutside.Checked = False
            chkrightheadoutside.Checked = False
            lblflangewidth.Visible = False
            numflangewidth.Visible = False
            Label1.Visible = False
            Label191.Visible = True
            ' Together with chktwotoonespoking's handler clearing straight pull, this keeps the
            ' two options from being checked at once.
            chktwotoonespoking.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Swaps between the single middle-square field and the separate width and thickness fields,
    ''' then calls calcarealeft in either state, after the fields are switched.
    ''' </summary>
    Private Sub chkleftspokeblade_CheckedChanged(sender As Object, e As EventArgs) Handles chkleftspokeblade.CheckedChanged
        If chkleftspokeblade.CheckState = CheckState.Unchecked Then
            ' normal single blade
            txtleftspokewidth.Visible = False
            txtleftspokethick.Visible = False
            txtleftspokemidsquare.Visible = True
            Label48.Visible = False
            Label50.Visible = False
            Label52.Visible = True

        Else
            txtleftspokewidth.Visible = True
            txtleftspokethick.Visible = True
            txtleftspokemidsquare.Visible = False
            Label48.Visible = True
            Label50.Visible = True
            Label52.Visible = False
        End If
        calcarealeft()
    End Sub

    ''' <summary>
    ''' Right-side counterpart of the left blade handler; it ends by calling calcarearight.
    ''' </summary>
    Private Sub chkrightspokeblade_CheckedChanged(sender As Object, e As EventArgs) Handles chkrightspokeblade.CheckedChanged
        If chkrightspokeblade.CheckState = CheckState.Unchecked Then
            ' normal single blade
            txtrightspokewidth.Visible = False
            txtrightspokethick.Visible = False
            txtrightspokemidsquare.Visible = True
            Label49.Visible = False
            Label51.Visible = False
            Label54.Visible = True
        Else
            txtrightspokewidth.Visible = True
            txtrightspokethick.Visible = True
            txtrightspokemidsquare.Visible = False
            Label49.Visible = True
            Label51.Visible = True
            Label54.Visible = False
        End If
        calcarearight()
    End Sub

    ''' <summary>
    ''' Shows the four head and end fields only while checked; hidden fields keep their values.
    ''' </summary>
    Private Sub chkleftspokethickends_CheckedChanged(sender As Object, e As EventArgs) Handles chkleftspokethickends.CheckedChanged
        If chkleftspokethickends.CheckState = CheckState.Checked Then
            txtleftspokeheadlength.Visible = True
            txtleftspokeheadsquare.Visible = True
            txtleftspokeendlength.Visible = True
            txtleftspokeendsquare.Visible = True
        Else
            txtleftspokeheadlength.Visible = False
            txtleftspokeheadsquare.Visible = False
            txtleftspokeendlength.Visible = False
            txtleftspokeendsquare.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' calckgright reads this box to pick its formula but is not called here, so txtrightkgpitch
    ''' keeps its old value until calckgright next runs.
    ''' </summary>
    Private Sub chkrightspokethickends_CheckedChanged(sender As Object, e As EventArgs) Handles chkrightspokethickends.CheckedChanged
        If chkrightspokethickends.CheckState = CheckState.Checked Then
            txtrightspokeheadlength.Visible = True
            txtrightspokeheadsquare.Visible = True
            txtrightspokeendlength.Visible = True
            txtrightspokeendsquare.Visible = True
        Else
            txtrightspokeheadlength.Visible = False
            txtrightspokeheadsquare.Visible = False
            txtrightspokeendlength.Visible = False
            txtrightspokeendsquare.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Three is added to erdcache, not to the current text, so toggling does not accumulate:
    ''' checking shows erdcache + 3 and unchecking shows erdcache again. Clearing chkerdaddcustom
    ''' first keeps the two additions from being active together.
    ''' </summary>
    Private Sub chk3mmerd_CheckedChanged(sender As Object, e As EventArgs) Handles chk3mmerd.CheckedChanged
        If chk3mmerd.CheckState = CheckState.Checked Then
            chkerdaddcustom.Checked = False
            txtrimerd.Text = erdcache + 3.0
            txterdaddcustom.Enabled = False
        Else
            txtrimerd.Text = erdcache
            txterdaddcustom.Enabled = True
        End If
    End Sub

    Private Sub txterdaddcustom_textchanged(sender As Object, e As EventArgs) Handles txterdaddcustom.TextChanged
        If chkerdaddcustom.CheckState = CheckState.Unchecked Then
            ' With custom unchecked, the ERD text returns to erdcache, but only if erdcache is
            ' above 0 and the current ERD text compares above "0" as a string.
            If erdcache > 0 And txtrimerd.Text > "0" Then
                txtrimerd.Text = erdcache
            End If
        ElseIf chkerdaddcustom.CheckState = CheckState.Checked Then
            ' All four tests must pass. The addition is compared with "0" as a string, so "-2" or
            ' ".5" are ignored and the ERD text keeps its last value. Each keystroke reruns this
            ' from erdcache: typing "1" then "2" computes with "1" and then with "12", never
            ' stacking.
            If txterdaddcustom.TextLength > 0 Then
                If txterdaddcustom.Text > "0" Then
                    If txtrimerd.Text > "0" Then
                        If erdcache > 0 Then
                            txtrimerd.Text = erdcache + txterdaddcustom.Text
                        End If
                    End If
                End If
            End If
        End If


        ' Runs after the ERD update on every call while custom is checked; if chk3mmerd was
        ' checked, its handler then runs its Else branch.
        If chkerdaddcustom.CheckState = CheckState.Checked Then
            chk3mmerd.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Unchecking re-enables the ERD additions and locks the comment again, but leaves txtrimerd
    ''' editable and its value as entered.
    ''' </summary>
    Private Sub chkcustomrim_CheckedChanged(sender As Object, e As EventArgs) Handles chkcustomrim.CheckedChanged
        If chkcustomrim.CheckState = CheckState.Checked Then
            txtrimcomment.ReadOnly = False
            chk3mmerd.Enabled = False
            chkerdaddcustom.Enabled = False
            ' Clearing this text and the two boxes raises their handlers, and chk3mmerd's Else
            ' branch can write erdcache into txtrimerd. The zero below is assigned after those
            ' cascades, so it is the value left.
            txterdaddcustom.Text = ""
            txterdaddcustom.Enabled = False
            chk3mmerd.Checked = False
            chkerdaddcustom.Checked = False
            txtrimerd.ReadOnly = False
            txtrimerd.Text = 0
            txtrimweight.Text = 0
        Else
            chk3mmerd.Enabled = True
            chkerdaddcustom.Enabled = True
            txterdaddcustom.Enabled = True
            txtrimcomment.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' The inside and outside head boxes on each side exclude each other, and both may be
    ''' unchecked. Clearing the other box raises its handler, which acts only on Checked, so there
    ''' is no loop.
    ''' </summary>
    Private Sub chkleftheadinside_CheckedChanged(sender As Object, e As EventArgs) Handles chkleftheadinside.CheckedChanged
        If chkleftheadinside.CheckState = CheckState.Checked Then
            chkleftheadoutside.Checked = False
        End If
    End Sub
    Private Sub chkleftheadoutside_CheckedChanged(sender As Object, e As EventArgs) Handles chkleftheadoutside.CheckedChanged
        If chkleftheadoutside.CheckState = CheckState.Checked Then
            chkleftheadinside.Checked = False
        End If
    End Sub

    Private Sub chkrightheadinside_CheckedChanged(sender As Object, e As EventArgs) Handles chkrightheadinside.CheckedChanged
        If chkrightheadinside.CheckState = CheckState.Checked Then
            chkrightheadoutside.Checked = False
        End If
    End Sub
    Private Sub chkrightheadoutside_CheckedChanged(sender As Object, e As EventArgs) Handles chkrightheadoutside.CheckedChanged
        If chkrightheadoutside.CheckState = CheckState.Checked Then
            chkrightheadinside.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Each check appends warntire again and shows the whole message; unchecking removes nothing.
    ''' </summary>
    Private Sub chktirepress_CheckedChanged(sender As Object, e As EventArgs) Handles chktirepress.CheckedChanged
        If chktirepress.CheckState = CheckState.Checked Then
            warnmessage = warnmessage & warntire
            StatusBar1.Text = warnmessage
        End If
    End Sub

    ''' <summary>
    ''' ComboBox1's text is copied to ComboBox2 only at the moment of checking; later changes are
    ''' not copied by this handler. Unchecking re-enables the right-side inputs with a white
    ''' background but keeps the copied text.
    ''' </summary>
    Private Sub chkspokecentral_CheckedChanged(sender As Object, e As EventArgs) Handles chkspokecentral.CheckedChanged
        If chkspokecentral.CheckState = CheckState.Checked Then
            ComboBox2.Text = ComboBox1.Text
            ComboBox2.BackColor = Color.WhiteSmoke
            ComboBox2.Enabled = False
            cmbrightlace.BackColor = Color.WhiteSmoke
            cmbrightlace.Enabled = False
            cmbrightspokecount.BackColor = Color.WhiteSmoke
            cmbrightspokecount.Enabled = False
            txtrightspokeweight.BackColor = Color.WhiteSmoke
            txtrightspokeweight.Enabled = False
            txtrightspokehead.BackColor = Color.WhiteSmoke
            txtrightspokehead.Enabled = False
            txtrightspokevendortension.BackColor = Color.WhiteSmoke
            txtrightspokevendortension.Enabled = False
        Else
            ComboBox2.BackColor = Color.White
            ComboBox2.Enabled = True
            cmbrightlace.BackColor = Color.White
            cmbrightlace.Enabled = True
            cmbrightspokecount.BackColor = Color.White
            cmbrightspokecount.Enabled = True
            txtrightspokeweight.BackColor = Color.White
            txtrightspokeweight.Enabled = True
            txtrightspokehead.BackColor = Color.White
            txtrightspokehead.Enabled = True
            txtrightspokevendortension.BackColor = Color.White
            txtrightspokevendortension.Enabled = True
        End If
    End Sub

    Private Sub chkhubcustom_CheckedChanged(sender As Object, e As EventArgs) Handles chkhubcustom.CheckedChanged
        If chkhubcustom.CheckState = CheckState.Checked Then
            txthubcomment.ReadOnly = False
            ' Clearing straight pull first runs its Unchecked branch if it was on, restoring saved
            ' lace values. The following lines repeat the hole, extension and width defaults, so
            ' they hold either way.
            chkspokestraightpull.Checked = False

            cmbhubwidth.Text = ""
            txtlefttk.Text = 0
            txtrighttk.Text = 0
            txtleftwl1.Text = 0
            txtrightwr1.Text = 0
            txtleftwl2.Text = 0
            txtrightwr2.Text = 0
            txtlefthubhole.Text = "2" & Separator & "5"
            txtrighthubhole.Text = "2" & Separator & "5"
            numleftflangeext.Value = 1.0D
            numrightflangeext.Value = 1.0D
            numflangewidth.Value = 3.2
            txtlefthubcor.Text = ""
            txtrighthubcor.Text = ""
            txthubweight.Text = ""
            txtrimcompression.Text = ""
            ' Setting chkflange2 raises its handler, which disables cmbhubwidth, hides WL1/WR1 and
            ' unlocks WL2/WR2. If chkflange2 was already checked, no event fires and its earlier
            ' state stays.
            chkflange1.Checked = False
            chkflange2.Checked = True

            ' The Else branch only locks the hub comment again and restores none of the values set
            ' here.
            txtrightspoketension.Text = 1000
        Else
            txthubcomment.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the estimate group only while checked.
    ''' </summary>
    Private Sub chkerdestimate_CheckedChanged(sender As Object, e As EventArgs) Handles chkerdestimate.CheckedChanged
        If chkerdestimate.CheckState = CheckState.Checked Then
            grpestimateerd.Visible = True
        Else
            grpestimateerd.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing straight pull raises its Unchecked branch, which restores lace values and reloads
    ''' the hub defaults.
    ''' </summary>
    Private Sub chktwotoonespoking_CheckedChanged(sender As Object, e As EventArgs) Handles chktwotoonespoking.CheckedChanged
        If chktwotoonespoking.CheckState = CheckState.Checked Then
            chkspokestraightpull.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Sets leftnippleoverspoke from a substring chain in which the first match wins, then sets
    ''' txtresleftnipplelength from exact name matches.
    ''' </summary>
    Private Sub cmbleftnipple_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbleftnipple.SelectedIndexChanged

        txtresleftnipplelength.ReadOnly = True
        ' The "Squorx" and "DS" tests must come before the plain length tests, because names such
        ' as "Sapim DS 14mm" also contain "14mm".
        If cmbleftnipple.Text.Contains("Squorx") Then
            ' Because this test comes first, "DT Squorx 15mm" gets 10.5 rather than the 13.5 its
            ' "15mm" would give.
            leftnippleoverspoke = 10.5
        ElseIf cmbleftnipple.Text.Contains("DS 14mm") Then
            leftnippleoverspoke = 8.5
        ElseIf cmbleftnipple.Text.Contains("DS 16mm") Then
            leftnippleoverspoke = 10.5
        ElseIf cmbleftnipple.Text.Contains("DS 18mm") Then
            leftnippleoverspoke = 12.5
        ElseIf cmbleftnipple.Text.Contains("12mm") Then
            leftnippleoverspoke = 10.5
        ElseIf cmbleftnipple.Text.Contains("14mm") Then
            leftnippleoverspoke = 12.5
        ElseIf cmbleftnipple.Text.Contains("15mm") Then
            leftnippleoverspoke = 13.5
        ElseIf cmbleftnipple.Text.Contains("16mm") Then
            leftnippleoverspoke = 14.5
        Else
            ' Names with none of the substrings, such as "AC", "Custom" or "Inverted", get 10.5.
            leftnippleoverspoke = 10.5
        End If

        ' These are whole-name matches; a name not listed leaves the previous text in place.
        ' Integers become text such as "1" or "-1", and fractional values join their digits with
        ' Separator.
        If cmbleftnipple.Text = "AC" Then txtresleftnipplelength.Text = "-2"
        If cmbleftnipple.Text = "AC reverse" Then txtresleftnipplelength.Text = "-1" & Separator & "5"
        If cmbleftnipple.Text = "CN AC144 14mm" Then txtresleftnipplelength.Text = "-2" & Separator & "3"
        ' The box is locked at the start of every selection and unlocked only for "Custom", which
        ' also resets it to 0.
        If cmbleftnipple.Text = "Custom" Then
            txtresleftnipplelength.ReadOnly = False
            txtresleftnipplelength.Text = 0
        End If
        If cmbleftnipple.Text = "DT Alu 12mm" Then txtresleftnipplelength.Text = 0
        If cmbleftnipple.Text = "DT Alu 14mm" Then txtresleftnipplelength.Text = 0
        If cmbleftnipple.Text = "DT Alu 16mm" Then txtresleftnipplelength.Text = 0
        If cmbleftnipple.Text = "DT Brass 12mm" Then txtresleftnipplelength.Text = 0
        If cmbleftnipple.Text = "DT Brass 14mm" Then txtresleftnipplelength.Text = 1
        If cmbleftnipple.Text = "DT Brass 16mm" Then txtresleftnipplelength.Text = 2
        If cmbleftnipple.Text = "DT Prolock Hex" Then txtresleftnipplelength.Text = -1
        If cmbleftnipple.Text = "DT Squorx 15mm" Then txtresleftnipplelength.Text = -1
        If cmbleftnipple.Text = "Inverted" Then txtresleftnipplelength.Text = "-8" & Separator & "0"
        If cmbleftnipple.Text = "Sapim Alu 12mm" Then txtresleftnipplelength.Text = 0
        If cmbleftnipple.Text = "Sapim Alu 14mm" Then txtresleftnipplelength.Text = 0
        If cmbleftnipple.Text = "Sapim Alu 16mm" Then txtresleftnipplelength.Text = 0
        If cmbleftnipple.Text = "Sapim Brass 12mm" Then txtresleftnipplelength.Text = 0
        If cmbleftnipple.Text = "Sapim Brass 14mm" Then txtresleftnipplelength.Text = 0
        If cmbleftnipple.Text = "Sapim Brass 16mm" Then txtresleftnipplelength.Text = 1
        If cmbleftnipple.Text = "Sapim DS 14mm" Then txtresleftnipplelength.Text = "-2"
        If cmbleftnipple.Text = "Sapim DS 16mm" Then txtresleftnipplelength.Text = "-1"
        If cmbleftnipple.Text = "Sapim DS 18mm" Then txtresleftnipplelength.Text = "-1"
        If cmbleftnipple.Text = "Syntace ABS" Then txtresleftnipplelength.Text = "-2"

    End Sub

    ''' <summary>
    ''' Same names, order and values as the left handler, and the same ordering rule applies, so a
    ''' change to one table needs the same change in the other to keep the sides alike.
    ''' </summary>
    Private Sub cmbrightnipple_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbrightnipple.SelectedIndexChanged

        txtresrightnipplelength.ReadOnly = True
        If cmbrightnipple.Text.Contains("Squorx") Then
            rightnippleoverspoke = 10.5
        ElseIf cmbrightnipple.Text.Contains("DS 14mm") Then
            rightnippleoverspoke = 8.5
        ElseIf cmbrightnipple.Text.Contains("DS 16mm") Then
            rightnippleoverspoke = 10.5
        ElseIf cmbrightnipple.Text.Contains("DS 18mm") Then
            rightnippleoverspoke = 12.5
        ElseIf cmbrightnipple.Text.Contains("12mm") Then
            rightnippleoverspoke = 10.5
        ElseIf cmbrightnipple.Text.Contains("14mm") Then
            rightnippleoverspoke = 12.5
        ElseIf cmbrightnipple.Text.Contains("15mm") Then
            rightnippleoverspoke = 13.5
        ElseIf cmbrightnipple.Text.Contains("16mm") Then
            rightnippleoverspoke = 14.5
        Else
            rightnippleoverspoke = 10.5
        End If

        If cmbrightnipple.Text = "AC" Then txtresrightnipplelength.Text = "-2"
        If cmbrightnipple.Text = "AC reverse" Then txtresrightnipplelength.Text = "-1" & Separator & "5"
        If cmbrightnipple.Text = "CN AC144 14mm" Then txtresrightnipplelength.Text = "-2" & Separator & "3"
        If cmbrightnipple.Text = "Custom" Then
            txtresrightnipplelength.ReadOnly = False
            txtresrightnipplelength.Text = 0
        End If
        If cmbrightnipple.Text = "DT Alu 12mm" Then txtresrightnipplelength.Text = 0
        If cmbrightnipple.Text = "DT Alu 14mm" Then txtresrightnipplelength.Text = 0
        If cmbrightnipple.Text = "DT Alu 16mm" Then txtresrightnipplelength.Text = 0
        If cmbrightnipple.Text = "DT Brass 12mm" Then txtresrightnipplelength.Text = 0
        If cmbrightnipple.Text = "DT Brass 14mm" Then txtresrightnipplelength.Text = 1
        If cmbrightnipple.Text = "DT Brass 16mm" Then txtresrightnipplelength.Text = 2
        If cmbrightnipple.Text = "DT Prolock Hex" Then txtresrightnipplelength.Text = -1
        If cmbrightnipple.Text = "DT Squorx 15mm" Then txtresrightnipplelength.Text = -1
        If cmbrightnipple.Text = "Inverted" Then txtresrightnipplelength.Text = "-8" & Separator & "0"
        If cmbrightnipple.Text = "Sapim Alu 12mm" Then txtresrightnipplelength.Text = 0
        If cmbrightnipple.Text = "Sapim Alu 14mm" Then txtresrightnipplelength.Text = 0
        If cmbrightnipple.Text = "Sapim Alu 16mm" Then txtresrightnipplelength.Text = 0
        If cmbrightnipple.Text = "Sapim Brass 12mm" Then txtresrightnipplelength.Text = 0
        If cmbrightnipple.Text = "Sapim Brass 14mm" Then txtresrightnipplelength.Text = 0
        If cmbrightnipple.Text = "Sapim Brass 16mm" Then txtresrightnipplelength.Text = 1
        If cmbrightnipple.Text = "Sapim DS 14mm" Then txtresrightnipplelength.Text = "-2"
        If cmbrightnipple.Text = "Sapim DS 16mm" Then txtresrightnipplelength.Text = "-1"
        If cmbrightnipple.Text = "Sapim DS 18mm" Then txtresrightnipplelength.Text = "-1"
        If cmbrightnipple.Text = "Syntace ABS" Then txtresrightnipplelength.Text = "-2"
    End Sub

    ''' <summary>
    ''' One-way copy: changing the right material does not update the left.
    ''' </summary>
    Private Sub cmbleftnipplemat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbleftnipplemat.SelectedIndexChanged
        cmbrightnipplemat.Text = cmbleftnipplemat.Text
    End Sub

    ''' <summary>
    ''' Looks up the exact model text in Spokes and shows that entry's weight.
    ''' </summary>
    Private Sub cmbleftspokemodelpitch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbleftspokemodelpitch.SelectedIndexChanged
        txtleftspokeweightpitch.Text = Spokes(cmbleftspokemodelpitch.Text).weight.ToString()
    End Sub


    Private Sub cmbrightspokemodelpitch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbrightspokemodelpitch.SelectedIndexChanged
        txtrightspokeweightpitch.Text = Spokes(cmbrightspokemodelpitch.Text).weight.ToString()
    End Sub

End Class
