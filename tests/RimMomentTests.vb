''' <summary>
''' Drives 001's Form1, loaded by Forms.Open under de-DE, through controls found by name: Button1
''' works out the moment into txtresult, and StatusBar1 gives the German verdict. xUnit makes a new
''' instance for each test, so each Fact starts on a fresh form. CheckBox1 chooses between the two
''' limits, which shows in the result's colour. Zero, letters and a rim wider than the tyre leave
''' txtresult empty.
''' </summary>
Public Class RimMomentTests
    Private ReadOnly f As Form = Forms.Open("001_WindowsApplication1")

    Private Function Calc() As TextBox
        Find(f, "Button1").PerformClick()
        Return Find(f, "txtresult")
    End Function

    <Fact>
    Public Sub DefaultsGiveTheCommentsMomentAndRimBrakeVerdict()
        Find(f, "CheckBox1").Checked = True
        Dim result = Calc()
        Assert.InRange(CInt(result.Text), 89580, 89600)
        Assert.Equal("Belastung ok", Find(f, "StatusBar1").Text)
        Assert.Equal(Color.Black, result.ForeColor)
    End Sub

    <Fact>
    Public Sub DiscLimitIsLowerAndShowsRed()
        Find(f, "CheckBox1").Checked = False
        Find(f, "txtair").Text = "4"
        Dim result = Calc()
        Assert.True(CInt(result.Text) > 100000)
        Assert.Equal("Belastung zu hoch", Find(f, "StatusBar1").Text)
        Assert.Equal(Color.Red, result.ForeColor)
    End Sub

    <Fact>
    Public Sub ZeroInputLeavesResultUntouched()
        Find(f, "txtrimheight").Text = "0"
        Assert.Equal("", Calc().Text)
    End Sub

    <Fact>
    Public Sub LetterOrRimWiderThanTyreIsReported()
        Find(f, "txtair").Text = "x"
        Assert.Equal("", Calc().Text)
        Assert.Equal("Bitte nur Zahlen eingeben", Find(f, "StatusBar1").Text)
        Find(f, "txtair").Text = "3,5"
        Find(f, "txtrimin").Text = "60"
        Assert.Equal("", Calc().Text)
        Assert.Equal("Felge Innenbreite größer als Reifenbreite", Find(f, "StatusBar1").Text)
    End Sub
End Class
