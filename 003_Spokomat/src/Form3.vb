''' <summary>
''' A donation dialog: a checkbox mirrors the integer setting Donate, and a button opens the web
''' page that matches the amount text in the combo box.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only a stored value of exactly 1 ticks the box. Changing Checked here raises
        ' CheckedChanged, which writes the setting back as 0 or 1.
        CheckBox1.Checked = My.Settings.Donate = 1
    End Sub

    Private Sub cmdclose_Click(sender As Object, e As EventArgs) Handles cmdclose.Click


        ' Hiding keeps this form instance and its control state for the next time it is shown.
        Me.Hide()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' An indeterminate state counts as unchecked and stores 0.
        If CheckBox1.CheckState = CheckState.Checked Then
            My.Settings.Donate = 1
        Else
            My.Settings.Donate = 0
        End If

    End Sub

    Private Sub cmddonate_Click(sender As Object, e As EventArgs) Handles cmddonate.Click
        'donate
        Select Case cmbamount.Text
            Case "2 Euro"
                System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=HOSTED_BUTTON_ID_2_EURO")
            Case "5 Euro"
                System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=HOSTED_BUTTON_ID_5_EURO")
            Case "10 Euro"
                System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=HOSTED_BUTTON_ID_10_EURO")
            Case "20 Euro"
                System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=HOSTED_BUTTON_ID_20_EURO")
            ' Matching uses the exact text, so typed text, other casing or an empty selection
            ' lands here.
            Case Else
                MessageBox.Show("No valid amount")
        End Select
    End Sub

    Private Sub cmbamount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbamount.SelectedIndexChanged

    End Sub
End Class
