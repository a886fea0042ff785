Imports System.Globalization

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private warnloadnosetup As String
    Private warnloadmissing As String
    Private startsetup As Dictionary(Of String, String)

    ''' <summary>
    ''' The inputs of a wheel setup in the order they are put back: first the lists that choose a
    ''' record, whose handlers fill other inputs, then the check boxes, whose handlers set defaults,
    ''' then the values themselves, so that the saved values are what stays.
    ''' </summary>
    Private Function SetupControls() As Control()
        Return {cmbrimtype, cmbrimmodel, cmbhubvrhr, cmbhubmodel, ComboBox1, ComboBox2, cmbleftnipple, cmbrightnipple, cmbleftspokemodelpitch, cmbrightspokemodelpitch,
            chkcustomrim, chk3mmerd, chkerdaddcustom, chkpairedrim, chkerdestimate, chkhubcustom, chkspokestraightpull, chkflange1, chkflange2, chkspokecentral,
            chktwotoonespoking, chkleftheadinside, chkleftheadoutside, chkrightheadinside, chkrightheadoutside, chkspokeelongate, chkleftspokethickends,
            chkrightspokethickends, chkleftspokeblade, chkrightspokeblade, chktirepress, chktubeless, chkundercrossing,
            txterdaddcustom, txtrimerd, txtrimweight, txtrimcomment, numleftoffset, numrightoffset, txtpairedrimdistance, txtrimod, txtrimheight, txtrimthickness,
            cmbhubwidth, txtlefttk, txtrighttk, txtleftwl1, txtrightwr1, txtleftwl2, txtrightwr2, txtlefthubhole, txtrighthubhole, txtlefthubcor, txtrighthubcor,
            numflangewidth, numleftflangeext, numrightflangeext, txthubweight, txthubcomment,
            cmbleftlace, cmbrightlace, cmbleftspokecount, cmbrightspokecount, cmbrimhole2, txtleftspokeweight, txtrightspokeweight, txtleftspokehead, txtrightspokehead,
            txtleftspokevendortension, txtrightspokevendortension, txtleftelastspoke, txtrightelastspoke, txtrightspoketension, txtstresskg,
            txtresleftnipplelength, txtresrightnipplelength, cmbleftnipplemat, cmbrightnipplemat, numleftnippleshims, numrightnippleshims,
            txtleftspokeemod, txtrightspokeemod, txtleftspokeheadlength, txtrightspokeheadlength, txtleftspokeheadsquare, txtrightspokeheadsquare,
            txtleftspokeendlength, txtrightspokeendlength, txtleftspokeendsquare, txtrightspokeendsquare, txtleftspokemidsquare, txtrightspokemidsquare,
            txtleftspokewidth, txtrightspokewidth, txtleftspokethick, txtrightspokethick, numairpressure, cmbtirewidth,
            txtleftspokelengthpitch, txtrightspokelengthpitch, txtleftspokeweightpitch, txtrightspokeweightpitch, txtleftspokepitch, txtrightspokepitch,
            txtleftfreepitch, txtrightfreepitch}
    End Function

    ''' <summary>Every setup input as text: check boxes 1 or 0, numbers of the NumericUpDowns with a decimal point.</summary>
    Private Function SetupValues() As Dictionary(Of String, String)
        Dim values As New Dictionary(Of String, String)
        For Each setupinput In SetupControls()
            If TypeOf setupinput Is CheckBox Then
                values(setupinput.Name) = If(CType(setupinput, CheckBox).Checked, "1", "0")
            ElseIf TypeOf setupinput Is NumericUpDown Then
                values(setupinput.Name) = CType(setupinput, NumericUpDown).Value.ToString(CultureInfo.InvariantCulture)
            Else
                values(setupinput.Name) = setupinput.Text
            End If
        Next
        Return values
    End Function

    ''' <summary>Puts the values back in the order of SetupControls; returns the names it lacked.</summary>
    Private Function RestoreSetup(ByVal values As Dictionary(Of String, String)) As String
        Dim missing = ""
        For Each setupinput In SetupControls()
            Dim value As String = Nothing
            If Not values.TryGetValue(setupinput.Name, value) Then
                missing &= " " & setupinput.Name
            ElseIf TypeOf setupinput Is CheckBox Then
                CType(setupinput, CheckBox).Checked = value = "1"
            ElseIf TypeOf setupinput Is NumericUpDown Then
                Dim number = CType(setupinput, NumericUpDown), wanted As Decimal
                If Decimal.TryParse(value, NumberStyles.Float, CultureInfo.InvariantCulture, wanted) Then
                    number.Value = Math.Min(Math.Max(wanted, number.Minimum), number.Maximum)
                Else
                    missing &= " " & setupinput.Name
                End If
            ElseIf TypeOf setupinput Is ComboBox And value = "" Then
                ' A fixed list keeps its choice when given an empty text.
                CType(setupinput, ComboBox).SelectedIndex = -1
                setupinput.Text = ""
            Else
                setupinput.Text = value
            End If
        Next
        Return missing
    End Function

    ''' <summary>Writes the setup to a file in the INI form of the data files, one [Setup] section.</summary>
    Friend Sub SaveSetup(ByVal file As String)
        Dim lines As New List(Of String) From {"[Setup]"}
        For Each entry In SetupValues()
            lines.Add(entry.Key & "=" & entry.Value.Replace(vbCrLf, " ").Replace(vbLf, " "))
        Next
        System.IO.File.WriteAllLines(file, lines)
    End Sub

    ''' <summary>Reads a saved setup back; the status bar says when the file is none or lacks values.</summary>
    Friend Sub LoadSetup(ByVal file As String)
        Dim values As New Dictionary(Of String, String)
        For Each entry In IniSection(file, "Setup")
            values(entry.Key) = entry.Value
        Next
        If values.Count = 0 Then
            StatusBar1.Text = warnloadnosetup & file
            Return
        End If
        Dim missing = RestoreSetup(values)
        warnmessage = ""
        StatusBar1.Text = If(missing = "", "", warnloadmissing & missing)
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click, SaveToolStripMenuItem.Click
        Using dialog As New SaveFileDialog With {.Filter = "Spokomat Setup (*.ini)|*.ini", .DefaultExt = "ini"}
            If dialog.ShowDialog() = DialogResult.OK Then SaveSetup(dialog.FileName)
        End Using
    End Sub

    Private Sub cmdload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdload.Click, LoadToolStripMenuItem.Click
        Using dialog As New OpenFileDialog With {.Filter = "Spokomat Setup (*.ini)|*.ini"}
            If dialog.ShowDialog() = DialogResult.OK Then LoadSetup(dialog.FileName)
        End Using
    End Sub

    ''' <summary>Every setup input back to its value at start; the results and the status bar empty.</summary>
    Private Sub cmdreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreset.Click, ResetToolStripMenuItem.Click
        RestoreSetup(startsetup)
        Dim inputs = SetupControls()
        Dim parents As New Stack(Of Control)({Me})
        While parents.Count > 0
            For Each child As Control In parents.Pop().Controls
                parents.Push(child)
                If TypeOf child Is TextBoxBase AndAlso CType(child, TextBoxBase).ReadOnly AndAlso Not inputs.Contains(child) Then child.Text = ""
            Next
        End While
        Label193.Text = ""
        Label194.Text = ""
        txtleftspoketension.Text = "0"
        warnmessage = ""
        StatusBar1.Text = ""
    End Sub
End Class
