Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub PairedSpokingToolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PairedSpokingToolToolStripMenuItem.Click
        ' The default instance of Form4 is shown modeless, so the main form stays usable.
        Form4.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The address is everything from the first "http" in the link text onward, handed to the
        ' shell to open.
        Process.Start(LinkLabel1.Text.Substring(LinkLabel1.Text.IndexOf("http")))
    End Sub

    Private Sub lblanglea_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblanglea.LinkClicked
        Dialog2.Show()
    End Sub

    ''' <summary>The two links show the explanation that ToolTip1 holds for them.</summary>
    Private Sub lblhubcor_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblhubcor.LinkClicked, lblstress.LinkClicked
        ' One handler serves both links, so the clicked link comes from sender. Its tooltip is the
        ' message and its text the caption.
        Dim link = CType(sender, LinkLabel)
        MessageBox.Show(ToolTip1.GetToolTip(link), link.Text)
    End Sub

    ''' <summary>How to measure the hub: the hub labels with their explanations, in the current language.</summary>
    Private Sub cmdhubsize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdhubsize.Click
        Dim text = ""
        For Each hublabel As Label In {lblold, lbltk, lblwlwr, lblwl2wr2, lblhubhole}
            ' Each hub label adds its text and its tooltip, then a blank line. Label149 ends the
            ' message, and the button's text is the caption.
            text &= hublabel.Text & ": " & ToolTip1.GetToolTip(hublabel) & Environment.NewLine & Environment.NewLine
        Next
        MessageBox.Show(text & Label149.Text, cmdhubsize.Text)
    End Sub
End Class
