Imports Spokomat

''' <summary>
''' Drives the main form's calculation through its controls and checks the shown results against
''' hand-derived formulas; each test starts from RealWheel and then changes single inputs.
''' </summary>
Public Class SpokomatCalcTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own form from Start() and
    ''' no input carries over between tests.
    ''' </summary>
    Private ReadOnly f As Form1 = Start()

    ''' <summary>32 spokes 3 cross, ERD 600, rear hub PCD 45/45, WL 35, WR 20, hole 2,5, DT Competition, 1200 N right.</summary>
    Private Sub RealWheel()
        f.txtrimerd.Text = "600"
        f.txtlefttk.Text = "45"
        f.txtrighttk.Text = "45"
        f.chkflange2.Checked = True
        f.txtleftwl2.Text = "35"
        f.txtrightwr2.Text = "20"
        f.txtlefthubhole.Text = "2,5"
        f.txtrighthubhole.Text = "2,5"
        f.cmbleftlace.Text = "3"
        f.cmbrightlace.Text = "3"
        ' Only the left spoke count is picked; the 2:1 test unchecks chkspokecentral before it
        ' gives a separate right count.
        Pick(f.cmbleftspokecount, "16")
        Pick(f.ComboBox1, "DT Swiss Competition 2.0/1.8/2.0")
        f.txtrightspoketension.Text = "1200"
        f.chkspokeelongate.Checked = True
    End Sub

    Private Function Calc() As String
        ' PerformClick runs the same handler as a user click; the status bar text is returned
        ' because the tests read missing inputs and warnings there, and an empty text means a
        ' clean run.
        f.cmdcalc.PerformClick()
        Return f.StatusBar1.Text
    End Function

    <Fact>
    Public Sub RealWheelAgreesWithQuickCalcAndBalancesTension()
        RealWheel()
        Calc()
        f.QuickSpokeCalcToolStripMenuItem.PerformClick()
        ' The menu click opens the quick calculator's default instance, so this reference is the
        ' window just shown.
        Dim quick = Spokomat.My.MyProject.Forms.Form2
        quick.txterd.Text = "600" : quick.txttk.Text = "45" : quick.txtwlwr.Text = "35" : quick.txtlace.Text = "3"
        quick.txtspokecount.Text = "16" : quick.txthubhole.Text = "2,5"
        quick.cmdcalc.PerformClick()
        ' Both calculators must give the same left length to one decimal for identical ERD,
        ' flange, offset, cross, count and hole.
        Assert.Equal(CDbl(quick.txtresspokelength.Text), CDbl(f.txtresleftspoke1.Text), 1)
        quick.Close()
        ' The test adds 1.25 back to each displayed length before using them in the tension
        ' formula below.
        Dim left = CDbl(f.txtresleftspoke1.Text) + 1.25, right = CDbl(f.txtresrightspoke1.Text) + 1.25
        ' WL 35 exceeds WR 20, so the left spokes run further and must come out longer.
        Assert.True(right < left)
        ' Tensions balance when T_left = T_right · WR/WL · L_left/L_right; with equal lengths this
        ' would be 1200 · 20 / 35 ≈ 686 N, and the longer left spoke raises it a little.
        Assert.Equal(1200 * 20 * left / (35 * right), CDbl(f.txtleftspoketension.Text), 0)
        Assert.Equal("100", f.txtrightspoketensionpercent.Text)
        ' 3 crosses on 16 spokes a side give 3 · 360 / 16 = 67.5 degrees.
        Assert.Equal(67.5, CDbl(f.txtresleftspokeangle.Text), 1)
        ' Relative tension is force over cross-section: 1200 / (π/4 · 1.8²) = 1200 / 2.545 ≈ 472.
        Assert.Equal(Math.Round(1200 / (Math.PI / 4 * 1.8 ^ 2)), CDbl(f.txtrightspoketensionrelative.Text), 0)
        Assert.Equal(1.8 ^ 2 * Math.PI / 4, CDbl(f.txtrightspokearea.Text), 2)
        ' The maximum is the rounded product of 1020 and the area as shown, 2.54, which gives
        ' 2591.
        Assert.Equal(Math.Round(1020 * CDbl(f.txtrightspokearea.Text)), CDbl(f.txtrightspokemaxtension.Text))
        ' Rim compression adds up all 32 spoke tensions and divides the sum by 2π.
        Assert.Equal(Math.Round((16 * CDbl(f.txtleftspoketension.Text) + 16 * 1200) / (2 * Math.PI)), CDbl(f.txtrimcompression.Text), 1)
        Assert.True(CDbl(f.txtresleftspoke2.Text) < CDbl(f.txtresleftspoke1.Text))
        ' The rounded order length is expected to be an even number.
        Assert.Equal(0, CDbl(f.txtresleftspoke3.Text) Mod 2)
        Assert.True(CDbl(f.txtresweight.Text) > 0)
        Assert.Equal("", f.StatusBar1.Text)
    End Sub

    <Fact>
    Public Sub CentralSpokingGivesTheRightSideTheLeftCross()
        RealWheel()
        f.cmbrightlace.Text = ""
        f.cmbleftlace.Text = "2"
        ' With cmbrightlace blank, the calculation copies the left cross to the right side instead
        ' of reporting it missing; 2 crosses give 2 · 360 / 16 = 45 degrees.
        Assert.Equal("", Calc())
        Assert.Equal("2", f.cmbrightlace.Text)
        Assert.Equal(45, CDbl(f.txtresrightspokeangle.Text), 1)
        Assert.NotEqual("", f.txtresrightspoke1.Text)
    End Sub

    <Fact>
    Public Sub StraightPullUsesHubCorrectionAndNoHole()
        RealWheel()
        Calc()
        Dim plain = CDbl(f.txtresleftspoke1.Text) + 1.25
        f.chkspokestraightpull.Checked = True
        f.txtlefthubcor.Text = "3"
        Calc()
        ' A 3 mm hub correction shortens the length as a right triangle would: √(plain² − 3²),
        ' where the 9 is 3 squared.
        Assert.Equal(Math.Sqrt(plain ^ 2 - 9), CDbl(f.txtresleftspoke1.Text), 1)
        ' Straight-pull spokes have no flange hole, so the flange extension shows 0.
        Assert.Equal("0", f.txtreslefthubflangeext.Text)
    End Sub

    <Fact>
    Public Sub TwoToOneNeedsOddRimHolesAndWidensTheRightAngle()
        RealWheel()
        Pick(f.cmbleftspokecount, "12")
        f.chkspokecentral.Checked = False
        f.cmbrightspokecount.Text = "18"
        f.cmbrimhole2.Text = ""
        f.chktwotoonespoking.Checked = True
        ' Two-to-one spoking needs the rim hole count, and while it is empty the calculation
        ' reports it as missing.
        Assert.Contains("# Felgenlochzahl fehlt", Calc())
        f.cmbrimhole2.Text = "27"
        Calc()
        ' 3 crosses on 18 right spokes give 60 degrees, widened by half the gap between an 18-hole
        ' step and a 27-hole step: 60 + (20 − 13.33)/2 ≈ 63.3.
        Assert.Equal(60 + (20 - 360 / 27) / 2, CDbl(f.txtresrightspokeangle.Text), 1)
        ' On the left, 3 · 360 / 12 = 90 degrees.
        Assert.Equal(90, CDbl(f.txtresleftspokeangle.Text), 1)
    End Sub

    <Fact>
    Public Sub MissingInputsAreListedAndNothingIsComputed()
        RealWheel()
        f.txtrimerd.Text = ""
        f.cmbleftlace.Text = ""
        Dim status = Calc()
        ' Both blank inputs are named in one status text.
        Assert.StartsWith("Bitte alle notwendigen Parameter eingeben!", status)
        Assert.Contains("# Felge ERD", status)
        Assert.Contains("# Kreuzung", status)
        f.txtrimerd.Text = "600"
        f.cmbleftlace.Text = "3"
        Pick(f.cmbleftspokecount, "12")
        f.txtrightspoketension.Text = ""
        ' The status bar shows only 127 characters, so the missing list comes before the warnings.
        status = Calc()
        ' 12 spokes at 3 crosses give 3 · 360 / 12 = 90 degrees, which the test expects to raise
        ' the left angle warning after the missing list.
        Assert.StartsWith("Bitte alle notwendigen Parameter eingeben! Es fehlen: # Speichenspannung rechts fehlt", status)
        Assert.Contains("Tangentialer Winkel der linken Speichen höher als 90Grad!", status)
        ' A missing right tension still lets the lengths be computed.
        Assert.NotEqual("", f.txtresleftspoke1.Text)
    End Sub

    <Fact>
    Public Sub TensionAboveTheElasticLimitWarns()
        RealWheel()
        ' 3000 N is expected to exceed both the spoke's elastic range and the usual load at the
        ' rim.
        f.txtrightspoketension.Text = "3000"
        Dim status = Calc()
        Assert.Contains("Vorspannung rechts über elastischen Bereich!", status)
        Assert.Contains("Vorspannung ungewöhnlich hoch an Felge!", status)
        f.txtrightspoketension.Text = "1200"
        ' With 1200 N restored, a value of 600 in txtstresskg is expected to push the riding
        ' tension past the elastic range.
        f.txtstresskg.Text = "600"
        Assert.Contains("Vorspannung rechts im Fahrbetrieb höher als elastischer Bereich!", Calc())
    End Sub

    <Fact>
    Public Sub RoundedLengthColoursTheRoundingDown()
        RealWheel()
        Calc()
        Dim exact = CDbl(f.txtresleftspoke2.Text)
        ' The correction is the remainder of the elongated length modulo 2, minus 0.7; for an
        ' exact 263.1 this gives 1.1 − 0.7 = 0.4, which is expected in orange, and the 0.5 added
        ' below gives 0.9, which is expected in black.
        f.txtresleftnipplelength.Text = (exact - Math.Floor(exact / 2) * 2 - 0.7).ToString
        Calc()
        Assert.Equal(Color.Orange, f.txtresleftspoke3.ForeColor)
        f.txtresleftnipplelength.Text = (CDbl(f.txtresleftnipplelength.Text) + 0.5).ToString
        Calc()
        Assert.Equal(Color.Black, f.txtresleftspoke3.ForeColor)
    End Sub

    <Fact>
    Public Sub ElongationOnlyWhileChecked()
        RealWheel()
        Calc()
        Dim total = CDbl(f.txtresleftspokeelongate.Text)
        ' The total elongation equals the middle part plus the end part to two decimals.
        Assert.Equal(total, CDbl(f.txtresleftspokeelongatemid.Text) + CDbl(f.txtresleftspokeelongateend.Text), 2)
        Assert.True(total > 0.3 And total < 1.5)
        ' Unchecking elongation blanks the elongated length and the elongation fields on the next
        ' run.
        f.chkspokeelongate.Checked = False
        Calc()
        Assert.Equal("", f.txtresleftspoke2.Text)
        Assert.Equal("", f.txtresleftspokeelongate.Text)
    End Sub

    <Fact>
    Public Sub TyrePressureLowersTensionAndLengthensElongation()
        RealWheel()
        Pick(f.cmbleftspokecount, "18")
        ' 7.93 bar is the 115 psi named in the comment below.
        f.numairpressure.Value = 7.93D
        f.cmbtirewidth.Text = "25"
        Calc()
        ' A measured wheel of 36 spokes lost about 68 N a spoke with a 25 mm tyre at 115 psi.
        Dim reduce = CDbl(f.txtrightairreduce.Text)
        Assert.Equal(68, reduce)
        Assert.Equal(1200 + reduce, CDbl(f.txtrightspoketensionwotire.Text))
        ' Tyre pressure adds a hoop load of p · π · r²: 7.93 bar is 0.793 N/mm², and a 25 mm tyre
        ' has r = 12.5, so 0.793 · π · 156.25 ≈ 389 N is added to the spoke share.
        Dim hoop = 0.793 * Math.PI * 12.5 ^ 2
        Assert.Equal(Math.Round((18 * CDbl(f.txtleftspoketension.Text) + 18 * 1200) / (2 * Math.PI) + hoop), CDbl(f.txtrimcompression.Text), 0)
        Dim without = CDbl(f.txtresrightspokeelongate.Text)
        ' Once tension is marked as measured on the inflated tyre, the status shows that note and
        ' the right elongation grows.
        f.chktirepress.Checked = True
        Assert.Contains("# Vorspannung gilt für aufgepumpten Reifen", Calc())
        Assert.True(CDbl(f.txtresrightspokeelongate.Text) > without)
    End Sub
End Class
