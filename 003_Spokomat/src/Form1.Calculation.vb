Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>The geometry of one side's spoke, lengths in mm and angles in radians.</summary>
    Private Structure SpokeSide
        Dim W As Double
        Dim alpha As Double
        Dim beta As Double
        Dim length As Double
        Dim lateral As Double
        Dim clearance As Double
        Dim free As Double
    End Structure

    ''' <summary>A number typed in the current culture; empty or not a number gives 0.</summary>
    Private Function Num(ByVal text As String) As Double
        If IsNumeric(text) Then Return CDbl(text)
        Return 0
    End Function

    Private Sub cmdcalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcalc.Click, CalcToolStripMenuItem.Click
        calcspokelength()
    End Sub

    Private Sub calcarealeft()
        leftspokewidth = Num(txtleftspokewidth.Text)
        leftspokethick = Num(txtleftspokethick.Text)
        leftspokemidsquare = Num(txtleftspokemidsquare.Text)
        txtleftspokearea.Text = Math.Round(SpokeArea(chkleftspokeblade.Checked, leftspokewidth, leftspokethick, leftspokemidsquare), 2)
    End Sub

    Private Sub calcarearight()
        rightspokewidth = Num(txtrightspokewidth.Text)
        rightspokethick = Num(txtrightspokethick.Text)
        rightspokemidsquare = Num(txtrightspokemidsquare.Text)
        txtrightspokearea.Text = Math.Round(SpokeArea(chkrightspokeblade.Checked, rightspokewidth, rightspokethick, rightspokemidsquare), 2)
    End Sub

    ''' <summary>Round: π/4·Ø². Bladed: the blade taken as an ellipse of its width and thickness.</summary>
    Private Function SpokeArea(ByVal bladed As Boolean, ByVal width As Double, ByVal thick As Double, ByVal diameter As Double) As Double
        If bladed Then Return Math.PI / 4 * width * thick
        Return Math.PI / 4 * diameter ^ 2
    End Function

    ''' <summary>
    ''' One side's spoke: alpha = 2π·k/n plus the rim correction, the flange distance W after the
    ''' head position and the rim hole offset, the length from the hub hole to the ERD point.
    ''' </summary>
    Private Function SpokeGeometry(ByVal erd As Double, ByVal pcd As Double, ByVal W As Double, ByVal lace As Double, ByVal count As Double,
                                   ByVal alphacorr As Double, ByVal headinside As Boolean, ByVal headoutside As Boolean, ByVal offset As Double,
                                   ByVal hubcor As Double, ByVal head As Double, ByVal nippleoverspoke As Double) As SpokeSide
        Dim s As SpokeSide
        s.W = W
        If headinside Then s.W += CDbl(numflangewidth.Value) / 2
        If headoutside Then s.W -= CDbl(numflangewidth.Value) / 2
        s.W -= offset
        s.alpha = 2 * Math.PI * lace / count + alphacorr
        Dim r = pcd / 2, rr = erd / 2
        Dim x = rr * Math.Cos(s.alpha) - r, y = rr * Math.Sin(s.alpha)
        Dim plane = Math.Sqrt(x ^ 2 + y ^ 2)
        s.beta = Math.Atan2(r * Math.Sin(s.alpha), rr - r * Math.Cos(s.alpha))
        ' Straight pull: the spoke line passes hubcor beside the hole centre, so it is that much shorter by Pythagoras.
        s.length = Math.Sqrt(Math.Max(plane ^ 2 + s.W ^ 2 - hubcor ^ 2, 0))
        s.lateral = Math.Asin(Math.Min(Math.Abs(s.W) / s.length, 1))
        ' Neighbouring head: the next hole on the flange, 2π/n on, and its distance from the spoke line.
        Dim nx = r * Math.Cos(2 * Math.PI / count) - r, ny = r * Math.Sin(2 * Math.PI / count)
        s.clearance = Math.Abs(x * ny - y * nx) / plane - head
        ' The last crossing lies where the spoke reaches the angle alpha - half a hole spacing; from there to the nipple it swings freely.
        Dim t = 0.0
        If lace > 0 And chkundercrossing.Checked Then
            Dim phi = Math.Tan(s.alpha - Math.PI / count)
            t = r * phi / (y - phi * x)
            If t < 0 Or t > 1 Then t = 0
        End If
        s.free = (1 - t) * s.length - nippleoverspoke
        Return s
    End Function

    ''' <summary>
    ''' The calculation: lengths, angles, tensions, elongation, weight and the SoundTensio wheel
    ''' values, with every warning that applies in the status bar. Missing inputs are listed behind
    ''' warnpreheader and nothing that needs them is computed.
    ''' </summary>
    Private Sub calcspokelength()
        warnmessage = ""
        Dim missing = ""
        Dim straight = chkspokestraightpull.Checked
        Dim erd = Num(txtrimerd.Text)
        Dim pcdl = Num(txtlefttk.Text), pcdr = Num(txtrighttk.Text)
        Dim wl As Double, wr As Double
        If chkflange1.Checked Then
            Dim old = Num(cmbhubwidth.Text)
            If old <= 0 Then missing &= warnmisshubwidth
            wl = old / 2 - Num(txtleftwl1.Text)
            wr = old / 2 - Num(txtrightwr1.Text)
        Else
            wl = Num(txtleftwl2.Text)
            wr = Num(txtrightwr2.Text)
        End If
        Dim holel = Num(txtlefthubhole.Text), holer = Num(txtrighthubhole.Text)
        ' Central spoking: the right side takes the left cross, as it takes the count; a straight-pull hub keeps both crosses of its record.
        If chkspokecentral.Checked And Not straight Then cmbrightlace.Text = cmbleftlace.Text
        Dim lacel = Num(cmbleftlace.Text), lacer = Num(cmbrightlace.Text)
        Dim nl = Num(cmbleftspokecount.Text), nr = Num(cmbrightspokecount.Text)
        Dim rimholes = Num(cmbrimhole2.Text)
        If erd <= 0 Then missing &= warnmisserd
        If pcdl <= 0 Or pcdr <= 0 Then missing &= warnmisstk
        If wl <= 0 Or wr <= 0 Then missing &= warnmisswlwr
        If Not straight And (holel <= 0 Or holer <= 0) Then missing &= warnmisshubhole
        If Not IsNumeric(cmbleftlace.Text) Or Not IsNumeric(cmbrightlace.Text) Then missing &= warnmisslace
        If nl <= 0 Or nr <= 0 Then missing &= warnmissspokecount
        If chktwotoonespoking.Checked And rimholes Mod 2 <> 1 Then missing &= warnmissrimhole
        If missing <> "" Then
            StatusBar1.Text = warnpreheader & missing
            Return
        End If

        ' Paired rim holes: each hole moves toward its partner by half of (hole spacing - pair distance), which adds to alpha.
        anglealphacorr = 0
        If chkpairedrim.Checked And Num(txtpairedrimdistance.Text) > 0 Then
            segmentrim = Math.PI * erd / (nl + nr)
            anglealphacorr = (segmentrim - Num(txtpairedrimdistance.Text)) / erd
        End If
        anglealphacorrl = anglealphacorr
        anglealphacorrr = anglealphacorr
        ' 2:1: the right spokes sit in pairs one rim hole apart, each shifted from even spacing by half the gap to the mean spacing.
        If chktwotoonespoking.Checked Then anglealphacorrr += (2 * Math.PI / nr - 2 * Math.PI / rimholes) / 2
        Dim left = SpokeGeometry(erd, pcdl, wl, lacel, nl, anglealphacorrl, chkleftheadinside.Checked, chkleftheadoutside.Checked, CDbl(numleftoffset.Value),
                                 If(straight, Num(txtlefthubcor.Text), 0), Num(txtleftspokehead.Text), leftnippleoverspoke)
        Dim right = SpokeGeometry(erd, pcdr, wr, lacer, nr, anglealphacorrr, chkrightheadinside.Checked, chkrightheadoutside.Checked, CDbl(numrightoffset.Value),
                                  If(straight, Num(txtrighthubcor.Text), 0), Num(txtrightspokehead.Text), rightnippleoverspoke)
        Dim spoke1l = left.length - holel / 2 - Num(txtresleftnipplelength.Text) - CDbl(numleftnippleshims.Value)
        Dim spoke1r = right.length - holer / 2 - Num(txtresrightnipplelength.Text) - CDbl(numrightnippleshims.Value)
        Label193.Text = cmbleftlace.Text
        Label194.Text = cmbrightlace.Text
        txtresleftspoke1.Text = Math.Round(spoke1l, 1)
        txtresrightspoke1.Text = Math.Round(spoke1r, 1)
        anglealphal = left.alpha
        anglealphar = right.alpha
        txtresleftspokeangle.Text = Math.Round(left.alpha * 180 / Math.PI, 1)
        txtresrightspokeangle.Text = Math.Round(right.alpha * 180 / Math.PI, 1)
        betaspokeleft = left.beta * 180 / Math.PI
        betaspokeright = right.beta * 180 / Math.PI
        txtresleftspokeanglebeta.Text = Math.Round(betaspokeleft, 1)
        txtresrightspokeanglebeta.Text = Math.Round(betaspokeright, 1)
        ' Delta, the exit angle at the hub against the flange radius, is alpha + beta; past 90° the spoke runs beyond the tangent.
        deltaspokeleft = betaspokeleft + left.alpha * 180 / Math.PI
        deltaspokeright = betaspokeright + right.alpha * 180 / Math.PI
        txtresleftspokeangledelta.Text = Math.Round(deltaspokeleft, 1)
        txtresrightspokeangledelta.Text = Math.Round(deltaspokeright, 1)
        If deltaspokeleft > 90 Then warnmessage &= warnspokeanglel
        If deltaspokeright > 90 Then warnmessage &= warnspokeangler
        latanglel = left.lateral * 180 / Math.PI
        latangler = right.lateral * 180 / Math.PI
        txtresleftspokelat.Text = Math.Round(latanglel, 2)
        txtresrightspokelat.Text = Math.Round(latangler, 2)
        ' The nipple follows the spoke's lateral angle (the rim hole offset is already in W); above 10° it sits badly in the rim.
        If latanglel > 10 Then warnmessage &= warnnippleanglel
        If latangler > 10 Then warnmessage &= warnnippleangler
        If Num(txtleftspokehead.Text) > 0 Then
            txtleftspokedistance.Text = Math.Round(left.clearance, 2)
            If left.clearance < 0 Then warnmessage &= warnspokedistl
        End If
        If Num(txtrightspokehead.Text) > 0 Then
            txtrightspokedistance.Text = Math.Round(right.clearance, 2)
            If right.clearance < 0 Then warnmessage &= warnspokedistr
        End If
        txtoffset.Text = Math.Round((wl - wr) / 2, 2)

        ' Rim and hub extras that need no tension.
        If Num(txtrimod.Text) > 0 And Num(txtrimheight.Text) > 0 Then
            txterdestimate.Text = Num(txtrimod.Text) - 2 * Num(txtrimheight.Text) + 2 * Num(txtrimthickness.Text) + 2 * 1.5
            erdestimatediff = CDbl(txterdestimate.Text) - erd
            txterddiff.Text = Math.Round(erdestimatediff, 1)
            If Math.Abs(erdestimatediff) > 5 Then warnmessage &= warnestimateerd
        End If
        ' Nipples weigh about 1 g in brass and 0.4 g in aluminium.
        Dim nipplel = If(cmbleftnipplemat.Items.IndexOf(cmbleftnipplemat.Text) = 0, 0.4, 1.0)
        Dim nippler = If(cmbrightnipplemat.Items.IndexOf(cmbrightnipplemat.Text) = 0, 0.4, 1.0)
        txtresweight.Text = Math.Round(Num(txtrimweight.Text) + Num(txthubweight.Text) + nl * (Num(txtleftspokeweight.Text) * spoke1l / 260 + nipplel) +
                                       nr * (Num(txtrightspokeweight.Text) * spoke1r / 260 + nippler), 0)

        ' Tension: the right one is chosen, the left one balances it sideways.
        Dim tr = Num(txtrightspoketension.Text)
        calcarealeft()
        calcarearight()
        Dim areal = Num(txtleftspokearea.Text), arear = Num(txtrightspokearea.Text)
        Dim emodl = Num(txtleftspokeemod.Text), emodr = Num(txtrightspokeemod.Text)
        If tr <= 0 Then missing &= warnmissspoketension
        If chkspokeelongate.Checked And emodl <= 0 Then missing &= warnmissleftemod
        If chkspokeelongate.Checked And emodr <= 0 Then missing &= warnmissrightemod
        If areal <= 0 Then missing &= warnmissleftspokearea
        If arear <= 0 Then missing &= warnmissrightspokearea
        If missing <> "" Then
            StatusBar1.Text = warnpreheader & missing & warnmessage
            Return
        End If
        Dim tl = nr * tr * right.W * left.length / (nl * left.W * right.length)
        tensioncheckleft = tl
        tensioncheckright = tr
        txtleftspoketension.Text = Math.Round(tl, 0)
        txtleftspoketensionpercent.Text = Math.Round(tl / tr * 100, 0)
        txtrightspoketensionpercent.Text = 100
        txtleftspoketensionrelative.Text = Math.Round(tl / areal, 0)
        txtrightspoketensionrelative.Text = Math.Round(tr / arear, 0)
        Dim maxl = Num(txtleftelastspoke.Text) * areal, maxr = Num(txtrightelastspoke.Text) * arear
        txtleftspokemaxtension.Text = Math.Round(maxl, 0)
        txtrightspokemaxtension.Text = Math.Round(maxr, 0)
        txtleftspokebreaktensionvendor.Text = Math.Round(Num(txtleftspokevendortension.Text) * areal, 0)
        txtrightspokebreaktensionvendor.Text = Math.Round(Num(txtrightspokevendortension.Text) * arear, 0)
        txtleftspokebreaktensionmeasured.Text = MeasuredBreak(ComboBox1.Text, Num(txtleftspokevendortension.Text) * areal)
        txtrightspokebreaktensionmeasured.Text = MeasuredBreak(ComboBox2.Text, Num(txtrightspokevendortension.Text) * arear)
        If tl > maxl Then warnmessage &= warnmaxlefttension
        If tr > maxr Then warnmessage &= warnmaxrighttension
        Dim pulling = Math.Max(Math.Round((nl + nr) / 10), 1)
        Dim load = Num(txtstresskg.Text) * 9.80665 / pulling
        txtstressspokecount1.Text = pulling
        txtstressspokecount2.Text = pulling
        txtstressspokenewton1.Text = Math.Round(load, 0)
        txtstressspokenewton2.Text = Math.Round(load, 0)
        If tl + load > maxl Then warnmessage &= warnmaxlefttensiondrive
        If tr + load > maxr Then warnmessage &= warnmaxrighttensiondrive
        ' Tyre: the casing squeezes the rim with its hoop force H = p·π·(w/2)², p in N/mm², which takes 2π·H/n from each spoke; tubeless, the air pushes back on a bed of half that width.
        Dim hoop = CDbl(numairpressure.Value) * 0.1 * Math.PI * (Num(cmbtirewidth.Text) / 2) ^ 2 * If(chktubeless.Checked, 0.5, 1)
        airpressure = 2 * Math.PI * hoop / (nl + nr)
        rimcompression = (nl * tl + nr * tr) / (2 * Math.PI) + hoop
        txtrimcompression.Text = Math.Round(rimcompression, 0)
        If rimcompression > 6500 Then warnmessage &= warnrimtension
        txtleftairreduce.Text = Math.Round(airpressure, 0)
        txtrightairreduce.Text = Math.Round(airpressure, 0)
        txtleftspoketensionwtire.Text = Math.Round(tl, 0)
        txtrightspoketensionwtire.Text = Math.Round(tr, 0)
        txtleftspoketensionwotire.Text = Math.Round(tl + airpressure, 0)
        txtrightspoketensionwotire.Text = Math.Round(tr + airpressure, 0)
        If chktirepress.Checked Then warnmessage &= warntire

        If chkspokeelongate.Checked Then
            Dim el = If(chktirepress.Checked, tl + airpressure, tl), er = If(chktirepress.Checked, tr + airpressure, tr)
            Elongation(spoke1l, el, emodl, areal, chkleftspokethickends.Checked, txtleftspokeheadlength.Text, txtleftspokeheadsquare.Text, txtleftspokeendlength.Text, txtleftspokeendsquare.Text,
                       numleftflangeext, txtresleftspokeelongatemid, txtresleftspokeelongateend, txtresleftspokeelongate, txtresleftspokeelongpercent, txtleftelastmid,
                       txtreslefthubflangeext, txtresleftspoke2, txtresleftspoke3)
            Elongation(spoke1r, er, emodr, arear, chkrightspokethickends.Checked, txtrightspokeheadlength.Text, txtrightspokeheadsquare.Text, txtrightspokeendlength.Text, txtrightspokeendsquare.Text,
                       numrightflangeext, txtresrightspokeelongatemid, txtresrightspokeelongateend, txtresrightspokeelongate, txtresrightspokeelongpercent, txtrightelastmid,
                       txtresrighthubflangeext, txtresrightspoke2, txtresrightspoke3)
        Else
            For Each box As Control In {txtresleftspokeelongatemid, txtresleftspokeelongateend, txtresleftspokeelongate, txtresleftspokeelongpercent, txtleftelastmid, txtreslefthubflangeext, txtresleftspoke2, txtresleftspoke3,
                                        txtresrightspokeelongatemid, txtresrightspokeelongateend, txtresrightspokeelongate, txtresrightspokeelongpercent, txtrightelastmid, txtresrighthubflangeext, txtresrightspoke2, txtresrightspoke3}
                box.Text = ""
            Next
        End If

        SoundWheel(spoke1l, left.free, tl, Num(txtleftspokeweight.Text), chkleftspokethickends.Checked, txtleftspokepitchlength, txtleftspokeweight2, txtleftspokefreelength, txtleftpitch, txtleftpitch2, txtleftpitchkg)
        SoundWheel(spoke1r, right.free, tr, Num(txtrightspokeweight.Text), chkrightspokethickends.Checked, txtrightspokepitchlength, txtrightspokeweight2, txtrightspokefreelength, txtrightpitch, txtrightpitch2, txtrightpitchkg)
        StatusBar1.Text = warnmessage
    End Sub

    ''' <summary>Measured break tension: 14 % above the vendor value for DT, 6 % for Sapim, unknown for others.</summary>
    Private Function MeasuredBreak(ByVal model As String, ByVal vendor As Double) As String
        If model.Contains("DT") Then Return Math.Round(vendor * 1.14, 0).ToString
        If model.Contains("Sapim") Then Return Math.Round(vendor * 1.06, 0).ToString
        Return ""
    End Function

    ''' <summary>
    ''' Hooke per segment, ΔL = T·ℓ/(E·A): the thick head and end parts with their own Ø, the middle
    ''' with the spoke's area; then the exact and the rounded even length.
    ''' </summary>
    Private Sub Elongation(ByVal length As Double, ByVal tension As Double, ByVal emod As Double, ByVal area As Double, ByVal thickends As Boolean,
                           ByVal headlength As String, ByVal headsquare As String, ByVal endlength As String, ByVal endsquare As String,
                           ByVal flangeext As NumericUpDown, ByVal mid As Control, ByVal ends As Control, ByVal total As Control, ByVal percent As Control,
                           ByVal elastmid As Control, ByVal hubext As Control, ByVal spoke2 As Control, ByVal spoke3 As Control)
        Dim midlength = length, endpart = 0.0
        If thickends Then
            midlength = length - Num(headlength) - Num(endlength)
            If Num(headsquare) > 0 Then endpart += tension * Num(headlength) / (emod * SpokeArea(False, 0, 0, Num(headsquare)))
            If Num(endsquare) > 0 Then endpart += tension * Num(endlength) / (emod * SpokeArea(False, 0, 0, Num(endsquare)))
        End If
        Dim midpart = tension * midlength / (emod * area)
        mid.Text = Math.Round(midpart, 2)
        ends.Text = Math.Round(endpart, 2)
        total.Text = Math.Round(midpart + endpart, 2)
        percent.Text = Math.Round((midpart + endpart) / length * 100, 3)
        elastmid.Text = Math.Round(emod * area / midlength, 0)
        Dim flangewidening = If(chkspokestraightpull.Checked, 0, CDbl(flangeext.Value))
        hubext.Text = flangewidening
        Dim exact = length - midpart - endpart - flangewidening
        spoke2.Text = Math.Round(exact, 1)
        Dim even = Math.Round(exact / 2) * 2
        spoke3.Text = even
        spoke3.ForeColor = If(exact - even >= 1, Color.Red, If(exact - even >= 0.5, Color.Orange, Color.Black))
    End Sub

    ''' <summary>
    ''' SoundTensio wheel values: the free length swings at 1/(2ℓ)·√(T/μ), μ the weight per length;
    ''' the corrected pitch is what a measurement shows, the inverse of calckgright's correction.
    ''' </summary>
    Private Sub SoundWheel(ByVal length As Double, ByVal free As Double, ByVal tension As Double, ByVal weight260 As Double, ByVal thickends As Boolean,
                           ByVal lengthbox As Control, ByVal weightbox As Control, ByVal freebox As Control, ByVal pitchbox As Control, ByVal pitch2box As Control, ByVal kgbox As Control)
        lengthbox.Text = Math.Round(length, 1)
        Dim weight = weight260 * length / 260
        weightbox.Text = Math.Round(weight, 2)
        freebox.Text = Math.Round(free, 1)
        kgbox.Text = Math.Round(tension / 9.80665, 0)
        If weight <= 0 Or free <= 0 Then Return
        Dim pitch = 1 / (2 * free / 1000) * Math.Sqrt(tension / (weight / length))
        pitchbox.Text = Math.Round(pitch, 0)
        pitch2box.Text = Math.Round(If(thickends, pitch * 1.05, pitch / 1.02), 0)
    End Sub
End Class
