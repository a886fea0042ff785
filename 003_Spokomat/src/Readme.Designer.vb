<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Readme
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
        Me.txtreadme = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtreadme
        '
        Me.txtreadme.Location = New System.Drawing.Point(0, 0)
        Me.txtreadme.Name = "txtreadme"
        Me.txtreadme.Size = New System.Drawing.Size(600, 420)
        Me.txtreadme.Multiline = True
        Me.txtreadme.ReadOnly = True
        Me.txtreadme.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtreadme.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Readme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 420)
        Me.Controls.Add(Me.txtreadme)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = False
        Me.Name = "Readme"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Readme"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtreadme As System.Windows.Forms.TextBox
End Class
