''' <summary>
''' Computes a load in Nmm from five rim, tyre and pressure inputs when the button is clicked, and
''' shows it as an integer. It colours the result and sets the status text against a limit chosen by
''' the checkbox.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim result As Integer
        If Not (IsNumeric(txtrimout.Text) And IsNumeric(txtrimin.Text) And IsNumeric(txtair.Text) And IsNumeric(txtrimheight.Text) And IsNumeric(txttirewidth.Text)) Then
            StatusBar1.Text = "Bitte nur Zahlen eingeben"
            Exit Sub
        End If
        ' If any input is zero or negative, nothing happens, and the previous result and status
        ' stay on screen.
        If CDbl(txtrimout.Text) > 0 And CDbl(txtrimin.Text) > 0 And _
        CDbl(txtair.Text) > 0 And CDbl(txtrimheight.Text) > 0 And _
        CDbl(txttirewidth.Text) > 0 Then
            ' Inner width must not exceed tyre width, or Asin gives NaN.
            If CDbl(txtrimin.Text) > CDbl(txttirewidth.Text) Then
                StatusBar1.Text = "Felge Innenbreite größer als Reifenbreite"
                Exit Sub
            End If
            ' 0.1 converts bar to N/mm². The default inputs give about 89590 Nmm.
            result = CInt(CDbl(txtrimheight.Text) * CDbl(txtair.Text) * 0.1 * Math.PI / 2 * (CDbl(txttirewidth.Text) * CDbl(txtrimout.Text) * Math.Cos(Math.Asin(CDbl(txtrimin.Text) / CDbl(txttirewidth.Text))) + CDbl(txtrimout.Text) * CDbl(txtrimheight.Text) - CDbl(txtrimheight.Text) ^ 2))
            txtresult.Text = CStr(result)  'ausgabe als integer formatieren
            ' A checked box raises the limit from 100000 to 130000, so 115000 passes only when
            ' checked; an indeterminate box always shows red.
            If result < 130000 And CheckBox1.CheckState = CheckState.Checked Then
                txtresult.ForeColor = Color.Black
                StatusBar1.Text = "Belastung ok"
            ElseIf result < 100000 And CheckBox1.CheckState = CheckState.Unchecked Then
                txtresult.ForeColor = Color.Black
                StatusBar1.Text = "Belastung ok"
            Else
                txtresult.ForeColor = Color.Red
                StatusBar1.Text = "Belastung zu hoch"
            End If
        End If
    End Sub
End Class
