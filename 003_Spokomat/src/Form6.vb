''' <summary>
''' Converts a hub measured from outside (axle width OLD and A/B from the outside to each flange's
''' middle) into flange middle to hub middle WL/WR, and shows the hub offset.
''' </summary>
Public Class Form6

    Private Sub cmdconvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdconvert.Click
        If txtold.Text > "0" And txta.Text > "0" And txtb.Text > "0" Then
            ' WL = OLD/2 - A, e.g. 130 and 30 give 35.
            txtwl.Text = CDbl(txtold.Text) / 2 - CDbl(txta.Text)
            txtwr.Text = CDbl(txtold.Text) / 2 - CDbl(txtb.Text)
            txtoffset.Text = (CDbl(txtwl.Text) - CDbl(txtwr.Text)) / 2
        End If
    End Sub
End Class
