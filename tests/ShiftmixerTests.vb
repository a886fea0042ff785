''' <summary>
''' Drives 002's Form1, loaded by Forms.Open under de-DE, by picking list items by their text. It
''' then reads the result fields, their colours and the message boxes that ClickForMessage catches.
''' xUnit makes a new instance for each test, so each Fact starts from a fresh form with nothing
''' picked.
''' </summary>
Public Class ShiftmixerTests
    Private ReadOnly f As Form = Forms.Open("002_WindowsApplication1")

    ''' <summary>
    ''' An item that is not in the list gives IndexOf -1, which clears the selection instead of
    ''' failing.
    ''' </summary>
    Private Sub Pick(ByVal name As String, ByVal item As String)
        Dim c As ComboBox = Find(f, name)
        c.SelectedIndex = c.Items.IndexOf(item)
    End Sub

    <Fact>
    Public Sub Shimano8xStepAndOverallDifference()
        Pick("cmbsprocket", "Shimano 8x")
        Pick("cmbderail", "Shimano 8x")
        Pick("cmbderail2", "Standard")
        Pick("cmbshifter", "Shimano 8x")
        ' Under de-DE the comma in the field is the decimal separator, so CDbl reads it, and the
        ' value is compared to 3 decimals.
        Assert.Equal(4.816, CDbl(Find(f, "txtshiftdistance").Text), 3)
        Assert.Equal("0,02", Find(f, "txtshiftdiff").Text)
        Assert.Equal("Funktion OK", Find(f, "txtresult").Text)
        Assert.Equal(Color.Green, Find(f, "txtshiftdiff").ForeColor)
        Assert.Equal(0.112, CDbl(Find(f, "txtshiftdiffcomplete").Text), 3)
        Assert.Equal(Color.Green, Find(f, "txtshiftdiffcomplete").ForeColor)
        Assert.StartsWith("Innerhalb der Toleranzen", Find(f, "txtresult2").Text)
        Assert.NotNull(Find(f, "PictureBox1").Image)
        ' The advice message repeats the verdict shown in txtresult.
        Assert.Contains("Funktion OK", ClickForMessage(Find(f, "Button1")))
        Pick("cmbderail2", "DuraAce style x1.1")
        Assert.Equal(Color.Red, Find(f, "txtshiftdiffcomplete").ForeColor)
        ' Switching the derailleur to Campa 10x empties the clamping ratio and the results that
        ' depend on it.
        Pick("cmbderail", "Campa 10x")
        Assert.Equal("", Find(f, "txtderail2").Text)
        Assert.Equal("", Find(f, "txtshiftdiffcomplete").Text)
        Assert.Equal("", Find(f, "txtresult2").Text)
    End Sub

    <Fact>
    Public Sub ChainChainringAndFrontDerailleurVerdicts()
        Pick("cmbsprocket", "Shimano 10x")
        Pick("cmbchain", "9x")
        Assert.Equal("Kette etwas zu breit, Schaltqualität neg. beeinträchtigt", Find(f, "txttipchain").Text)
        Pick("cmbchainring", "11x")
        Assert.StartsWith("Kettenblatt Abstand zu klein", Find(f, "txttipchainring").Text)
        Pick("ComboBox2", "Road/Fitness")
        Pick("ComboBox1", "MTB")
        Assert.StartsWith("Schaltweg von Shifter zu gering", Find(f, "TextBox2").Text)
    End Sub

    <Fact>
    Public Sub ClampingSetsItsPictureAndAdviceButtonsNeedAdvice()
        ' With nothing picked, neither advice button opens a message box, so ClickForMessage
        ' returns Nothing.
        Assert.Null(ClickForMessage(Find(f, "Button1")))
        Assert.Null(ClickForMessage(Find(f, "Button2")))
        Pick("cmbderail", "Campa 10x")
        Pick("cmbderail2", "Shift cable opposite side x1.3")
        ' Picking the clamping item fills its ratio with a German decimal comma and keeps that
        ' item, index 3, selected.
        Assert.Equal("1,95", Find(f, "txtderail2").Text)
        Assert.Equal(3, Find(f, "cmbderail2").SelectedIndex)
        Assert.NotNull(Find(f, "PictureBox1").Image)
    End Sub
End Class
