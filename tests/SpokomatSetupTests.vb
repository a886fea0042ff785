Imports System.IO
Imports Spokomat

''' <summary>
''' Saves the main form's inputs to a file and loads them again, checking the results, range
''' handling and error messages.
''' </summary>
Public Class SpokomatSetupTests
    Private ReadOnly f As Form1 = Start()
    ''' <summary>
    ''' Each test instance gets its own temporary file from GetTempFileName.
    ''' </summary>
    Private ReadOnly file As String = Path.GetTempFileName()

    Private Sub ChooseWheel(ByVal wheel As Form1)
        Pick(wheel.cmbrimtype, "622 Disc")
        Pick(wheel.cmbrimmodel, "Ryde Trace Disc")
        Pick(wheel.cmbhubvrhr, "HR Disc")
        Pick(wheel.cmbhubmodel, "Shimano FH-M756")
        wheel.cmbleftlace.Text = "3"
        wheel.cmbrightlace.Text = "2"
        Pick(wheel.cmbleftspokecount, "14")
        Pick(wheel.ComboBox1, "Sapim CX-Ray")
        Pick(wheel.cmbleftnipple, "Sapim DS 14mm")
        wheel.numleftoffset.Value = 2
        wheel.chktirepress.Checked = True
        wheel.numairpressure.Value = 2.5D
        wheel.cmbtirewidth.Text = "40"
    End Sub

    Private Function Lengths(ByVal wheel As Form1) As String
        wheel.cmdcalc.PerformClick()
        ' Joins the lengths and one tension into a single string so that two forms can be compared
        ' with one assertion.
        Return wheel.txtresleftspoke1.Text & "/" & wheel.txtresrightspoke1.Text & "/" & wheel.txtresleftspoke2.Text & "/" & wheel.txtresrightspoke3.Text & "/" & wheel.txtleftspoketension.Text
    End Function

    <Fact>
    Public Sub SavedSetupLoadsIntoANewWindowWithTheSameResults()
        ChooseWheel(f)
        Dim before = Lengths(f)
        f.SaveSetup(file)
        Dim other = Start()
        ' The new window first gets a different rim type, so loading must overwrite it rather than
        ' find the values already in place.
        Pick(other.cmbrimtype, "559")
        other.LoadSetup(file)
        Assert.Equal("", other.StatusBar1.Text)
        ' 598 is the ERD the Ryde Trace Disc gives with its custom add, as
        ' RimModelGivesErdWithItsAdd also shows.
        Assert.Equal("598", other.txtrimerd.Text)
        Assert.Equal(before, Lengths(other))
    End Sub

    <Fact>
    Public Sub OutOfRangeAndMissingValuesAreNamed()
        f.SaveSetup(file)
        ' The saved file is edited: the rim weight line is dropped and the offset line is set to
        ' 99.
        Dim lines = IO.File.ReadAllLines(file).Where(Function(l) Not l.StartsWith("txtrimweight=")).Select(Function(l) If(l.StartsWith("numleftoffset="), "numleftoffset=99", l))
        IO.File.WriteAllLines(file, lines)
        f.LoadSetup(file)
        ' The out-of-range 99 is expected to load as 20, and the dropped key is named in the
        ' status.
        Assert.Equal(20D, f.numleftoffset.Value)
        Assert.Equal("Setup geladen, es fehlen Werte für: txtrimweight", f.StatusBar1.Text)
    End Sub

    <Fact>
    Public Sub AFileThatIsNoSetupLeavesTheFormUsable()
        ' The form's keys appear nowhere in this text, so loading must reject it.
        IO.File.WriteAllText(file, "not a wheel" & vbLf & "[Rim 622]" & vbLf & "x=1")
        ChooseWheel(f)
        f.LoadSetup(file)
        Assert.StartsWith("Keine Setup-Datei: ", f.StatusBar1.Text)
        ' The wheel chosen before stays in place and still calculates.
        Assert.Equal("598", f.txtrimerd.Text)
        Assert.NotEqual("", Lengths(f).Split("/"c)(0))
    End Sub

    <Fact>
    Public Sub ResetClearsResultsAndInputs()
        ChooseWheel(f)
        Lengths(f)
        f.cmdreset.PerformClick()
        Assert.Equal("", f.txtresleftspoke1.Text)
        Assert.Equal("", f.txtresrightspoke3.Text)
        ' Reset puts the tension at "0" but clears the other result and input fields to empty.
        Assert.Equal("0", f.txtleftspoketension.Text)
        Assert.Equal("", f.txtleftspokearea.Text)
        Assert.Equal("", f.txtrimerd.Text)
        Assert.Equal("", f.cmbrimtype.Text)
        Assert.Equal(0D, f.numleftoffset.Value)
        Assert.False(f.chktirepress.Checked)
        Assert.Equal("", f.StatusBar1.Text)
    End Sub
End Class
