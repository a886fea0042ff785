<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbltitle = New System.Windows.Forms.Label()
        Me.lblversion = New System.Windows.Forms.Label()
        Me.lblcopyright = New System.Windows.Forms.Label()
        Me.lbldescription = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbltitle
        '
        Me.lbltitle.Location = New System.Drawing.Point(12, 12)
        Me.lbltitle.Name = "lbltitle"
        Me.lbltitle.Text = ""
        Me.lbltitle.AutoSize = True
        '
        'lblversion
        '
        Me.lblversion.Location = New System.Drawing.Point(12, 36)
        Me.lblversion.Name = "lblversion"
        Me.lblversion.Text = ""
        Me.lblversion.AutoSize = True
        '
        'lblcopyright
        '
        Me.lblcopyright.Location = New System.Drawing.Point(12, 60)
        Me.lblcopyright.Name = "lblcopyright"
        Me.lblcopyright.Text = ""
        Me.lblcopyright.AutoSize = True
        '
        'lbldescription
        '
        Me.lbldescription.Location = New System.Drawing.Point(12, 84)
        Me.lbldescription.Name = "lbldescription"
        Me.lbldescription.Size = New System.Drawing.Size(330, 40)
        Me.lbldescription.Text = ""
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(267, 130)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.Text = "OK"
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        '
        'AboutBox1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 165)
        Me.Controls.Add(Me.lbltitle)
        Me.Controls.Add(Me.lblversion)
        Me.Controls.Add(Me.lblcopyright)
        Me.Controls.Add(Me.lbldescription)
        Me.Controls.Add(Me.OKButton)
        Me.AcceptButton = Me.OKButton
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "AboutBox1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Info"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbltitle As System.Windows.Forms.Label
    Friend WithEvents lblversion As System.Windows.Forms.Label
    Friend WithEvents lblcopyright As System.Windows.Forms.Label
    Friend WithEvents lbldescription As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
End Class
