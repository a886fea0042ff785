Imports System.IO
Imports Spokomat

''' <summary>
''' Checks the tension-from-pitch calculators, the copying of wheel values into them, and the tone
''' played for a pitch.
''' </summary>
Public Class SpokomatSoundTests
    Private ReadOnly f As Form1 = Start()

    <Fact>
    Public Sub TensionFromPitchBothSidesAndThickEnds()
        ' Thick ends change the result, so both sides start without them to match the example.
        f.chkleftspokethickends.Checked = False
        f.chkrightspokethickends.Checked = False
        ' calckgright's example: pitch 400, free length 300, density 0,0246 give about 150 kg.
        For Each side In {New MaskedTextBox() {f.txtleftspokeweightpitch, f.txtleftspokelengthpitch, f.txtleftfreepitch, f.txtleftspokepitch, f.txtleftkgpitch},
                          New MaskedTextBox() {f.txtrightspokeweightpitch, f.txtrightspokelengthpitch, f.txtrightfreepitch, f.txtrightspokepitch, f.txtrightkgpitch}}
            ' The kg field is read only after the pitch, the last input, has been set.
            side(0).Text = "6,396"
            side(1).Text = "260"
            side(2).Text = "300"
            side(3).Text = "400"
            Assert.Equal("150", side(4).Text)
        Next
        ' The weight 6,396 is shown again rounded to one decimal.
        Assert.Equal("6,4", f.txtleftspokeweightpitch2.Text)
        f.chkrightspokethickends.Checked = True
        ' Emptying and then retyping the pitch changes the text again, so the right side
        ' recalculates with thick ends and 150 drops to 131.
        f.txtrightspokepitch.Text = ""
        f.txtrightspokepitch.Text = "400"
        Assert.Equal("131", f.txtrightkgpitch.Text)
        f.txtleftfreepitch.Text = ""
        ' With the free length empty, the left result falls to 0 instead of keeping 150.
        Assert.Equal("0", f.txtleftkgpitch.Text)
    End Sub

    Private Sub CalcWheel()
        f.txtrimerd.Text = "600"
        f.txtlefttk.Text = "45" : f.txtrighttk.Text = "45"
        f.txtleftwl2.Text = "35" : f.txtrightwr2.Text = "20"
        f.txtlefthubhole.Text = "2,5" : f.txtrighthubhole.Text = "2,5"
        f.cmbleftlace.Text = "3" : f.cmbrightlace.Text = "3"
        Pick(f.cmbleftspokecount, "16")
        Pick(f.ComboBox1, "Sapim Race 2.0/1.8/2.0")
        f.txtrightspoketension.Text = "1200"
        f.cmdcalc.PerformClick()
    End Sub

    <Fact>
    Public Sub CopiedWheelValuesGiveTheWheelTensionBack()
        CalcWheel()
        ' Tab 6 is selected before the copy button fills the pitch calculator from the wheel's
        ' results.
        f.TabControl1.SelectedIndex = 6
        f.cmdsoundtensiocopy.PerformClick()
        Assert.Equal(f.txtrightspokepitchlength.Text, f.txtrightspokelengthpitch.Text)
        ' The copied lengths and tensions must give back the wheel's tension in kg to the whole
        ' unit.
        Assert.Equal(CDbl(f.txtrightpitchkg.Text), CDbl(f.txtrightkgpitch.Text), 0)
        Assert.Equal(CDbl(f.txtleftpitchkg.Text), CDbl(f.txtleftkgpitch.Text), 0)
    End Sub

    <Fact>
    Public Sub SquorxNipplesHaveTheShortOverspoke()
        ' Sets the same nipple on both sides, recalculates the wheel and returns both free
        ' lengths.
        Dim free = Function(nipple As String)
                       Pick(f.cmbleftnipple, nipple)
                       Pick(f.cmbrightnipple, nipple)
                       CalcWheel()
                       Return f.txtleftspokefreelength.Text & "/" & f.txtrightspokefreelength.Text
                   End Function
        ' Both have a -1 length correction and a 10,5 mm overspoke.
        Assert.Equal(free("DT Prolock Hex"), free("DT Squorx 15mm"))
    End Sub

    <Fact>
    Public Sub PlaySendsAToneOfTheShownPitchOnlyInRange()
        ' The file named by STUB_MCI collects the MCI command strings that playing sends; it is
        ' deleted first so only this test's lines are counted.
        Dim log = Environment.GetEnvironmentVariable("STUB_MCI")
        File.Delete(log)
        CalcWheel()
        f.TabControl1.SelectedIndex = 6
        Dim pitch = CDbl(f.txtleftpitch2.Text)
        Assert.InRange(pitch, 350, 770)
        f.cmdplay1.PerformClick()
        ' After playing, the button shows the pitch it played.
        Assert.Equal(f.txtleftpitch2.Text, f.cmdplay1.Text)
        Dim commands = File.ReadAllLines(log)
        Dim wave = Path.Combine(Path.GetTempPath(), "spokomat_left.wav")
        Assert.Contains("open """ & wave & """ type waveaudio alias spokeleft", commands)
        Assert.Equal("play spokeleft", commands.Last())
        ' One second of 16-bit samples after the 44-byte header: count the rising zero crossings.
        Dim bytes = File.ReadAllBytes(wave)
        Dim rising = 0
        ' Starting i at 46 makes the first pair compared the samples at bytes 44 and 46; a tone of
        ' f Hz has about f rising crossings in one second, hence the ±1 range.
        For i = 46 To bytes.Length - 2 Step 2
            If BitConverter.ToInt16(bytes, i - 2) < 0 And BitConverter.ToInt16(bytes, i) >= 0 Then rising += 1
        Next
        Assert.InRange(rising, pitch - 1, pitch + 1)
        ' 900 lies above the 350–770 range, so no command is sent and the log keeps its length.
        f.txtleftpitch2.Text = "900"
        f.cmdplay1.PerformClick()
        Assert.Equal(commands.Length, File.ReadAllLines(log).Length)
    End Sub
End Class
