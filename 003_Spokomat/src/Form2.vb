''' <summary>
''' Computes a length when cmdcalc is clicked: six numeric fields give a 3D distance between a point
''' at half txttk, turned 2π·txtlace/txtspokecount, and a point at half txterd, offset by txtwlwr,
''' less half txthubhole.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Form-level result, written only by cmdcalc_Click.
    ''' </summary>
    Dim c1 As Double

    Private Sub form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmdcalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcalc.Click
        ' Any non-numeric field exits silently, leaving the old result shown.
        If Not (IsNumeric(txtlace.Text) And IsNumeric(txtspokecount.Text) And IsNumeric(txterd.Text) And IsNumeric(txttk.Text) And IsNumeric(txtwlwr.Text) And IsNumeric(txthubhole.Text)) Then Exit Sub
        ' Zero or negative values also skip; this keeps txtspokecount from dividing by zero.
        If CDbl(txtlace.Text) > 0 And CDbl(txtspokecount.Text) > 0 And CDbl(txterd.Text) > 0 And CDbl(txttk.Text) > 0 And CDbl(txtwlwr.Text) > 0 And CDbl(txthubhole.Text) > 0 Then

            ' With the defaults the angle is 2π·3/16 (67.5°), giving about 263.5 minus half the
            ' 2,5 hole, so 262.3 mm.
            c1 = Math.Sqrt((CDbl(txttk.Text) / 2 * Math.Sin(2 * Math.PI * CDbl(txtlace.Text) / CDbl(txtspokecount.Text))) ^ 2 + (CDbl(txterd.Text) / 2 - CDbl(txttk.Text) / 2 * Math.Cos(2 * Math.PI * CDbl(txtlace.Text) / CDbl(txtspokecount.Text))) ^ 2 + ((CDbl(txtwlwr.Text)) ^ 2)) - (CDbl(txthubhole.Text)) / 2

            ' The Double is converted to text without rounding.
            txtresspokelength.Text = c1
        End If
    End Sub

End Class
