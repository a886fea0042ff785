Public Class Form4
    Dim spokedeg As Double
    Dim hubangle As Double

    Private Sub btnpaircalc_Click(sender As Object, e As EventArgs) Handles btnpaircalc.Click
        ' Exits without changing any output unless all four inputs are numeric.
        If Not (IsNumeric(txtpairspokes.Text) And IsNumeric(txthubdistance.Text) And IsNumeric(txthubpcd.Text) And IsNumeric(txtpairlacing.Text)) Then Exit Sub
        spokedeg = 360 / txtpairspokes.Text
        ' Treats the hub distance as a chord of the PCD circle, so the angle is 2·asin(chord/PCD)
        ' in degrees; for example, 10 over 20 gives 60.
        txthubangle.Text = Math.Round(2 * Math.Asin(txthubdistance.Text / txthubpcd.Text) * (180 / Math.PI), 2)
        ' Uses the rounded angle text from the previous line: half the leftover gap as a fraction
        ' of the spoke angle, plus lacing (angle 10, hub angle 4, lacing 3 gives 3.3).
        txtpairresult.Text = Math.Round(((spokedeg - txthubangle.Text) / 2 / spokedeg) + txtpairlacing.Text, 2)
    End Sub


End Class
