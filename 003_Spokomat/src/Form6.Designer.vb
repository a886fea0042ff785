<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Me.lblold = New System.Windows.Forms.Label()
        Me.txtold = New System.Windows.Forms.TextBox()
        Me.lbla = New System.Windows.Forms.Label()
        Me.txta = New System.Windows.Forms.TextBox()
        Me.lblb = New System.Windows.Forms.Label()
        Me.txtb = New System.Windows.Forms.TextBox()
        Me.cmdconvert = New System.Windows.Forms.Button()
        Me.lblwl = New System.Windows.Forms.Label()
        Me.txtwl = New System.Windows.Forms.TextBox()
        Me.lblwr = New System.Windows.Forms.Label()
        Me.txtwr = New System.Windows.Forms.TextBox()
        Me.lbloffset = New System.Windows.Forms.Label()
        Me.txtoffset = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblold
        '
        Me.lblold.Location = New System.Drawing.Point(12, 15)
        Me.lblold.Name = "lblold"
        Me.lblold.Text = "Achsbreite OLD"
        Me.lblold.AutoSize = True
        '
        'txtold
        '
        Me.txtold.Location = New System.Drawing.Point(230, 12)
        Me.txtold.Name = "txtold"
        Me.txtold.Size = New System.Drawing.Size(60, 20)
        Me.txtold.Text = "130"
        '
        'lbla
        '
        Me.lbla.Location = New System.Drawing.Point(12, 41)
        Me.lbla.Name = "lbla"
        Me.lbla.Text = "Nabe Aussen - Flansch Mitte links (A)"
        Me.lbla.AutoSize = True
        '
        'txta
        '
        Me.txta.Location = New System.Drawing.Point(230, 38)
        Me.txta.Name = "txta"
        Me.txta.Size = New System.Drawing.Size(60, 20)
        Me.txta.Text = ""
        '
        'lblb
        '
        Me.lblb.Location = New System.Drawing.Point(12, 67)
        Me.lblb.Name = "lblb"
        Me.lblb.Text = "Nabe Aussen - Flansch Mitte rechts (B)"
        Me.lblb.AutoSize = True
        '
        'txtb
        '
        Me.txtb.Location = New System.Drawing.Point(230, 64)
        Me.txtb.Name = "txtb"
        Me.txtb.Size = New System.Drawing.Size(60, 20)
        Me.txtb.Text = ""
        '
        'cmdconvert
        '
        Me.cmdconvert.Location = New System.Drawing.Point(230, 92)
        Me.cmdconvert.Name = "cmdconvert"
        Me.cmdconvert.Size = New System.Drawing.Size(60, 23)
        Me.cmdconvert.Text = "Convert"
        '
        'lblwl
        '
        Me.lblwl.Location = New System.Drawing.Point(12, 127)
        Me.lblwl.Name = "lblwl"
        Me.lblwl.Text = "Flansch Mitte - Naben Mitte links (WL)"
        Me.lblwl.AutoSize = True
        '
        'txtwl
        '
        Me.txtwl.Location = New System.Drawing.Point(230, 124)
        Me.txtwl.Name = "txtwl"
        Me.txtwl.Size = New System.Drawing.Size(60, 20)
        Me.txtwl.Text = ""
        Me.txtwl.ReadOnly = True
        '
        'lblwr
        '
        Me.lblwr.Location = New System.Drawing.Point(12, 153)
        Me.lblwr.Name = "lblwr"
        Me.lblwr.Text = "Flansch Mitte - Naben Mitte rechts (WR)"
        Me.lblwr.AutoSize = True
        '
        'txtwr
        '
        Me.txtwr.Location = New System.Drawing.Point(230, 150)
        Me.txtwr.Name = "txtwr"
        Me.txtwr.Size = New System.Drawing.Size(60, 20)
        Me.txtwr.Text = ""
        Me.txtwr.ReadOnly = True
        '
        'lbloffset
        '
        Me.lbloffset.Location = New System.Drawing.Point(12, 179)
        Me.lbloffset.Name = "lbloffset"
        Me.lbloffset.Text = "Offset Nabe (WL - WR) / 2"
        Me.lbloffset.AutoSize = True
        '
        'txtoffset
        '
        Me.txtoffset.Location = New System.Drawing.Point(230, 176)
        Me.txtoffset.Name = "txtoffset"
        Me.txtoffset.Size = New System.Drawing.Size(60, 20)
        Me.txtoffset.Text = ""
        Me.txtoffset.ReadOnly = True
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 210)
        Me.Controls.Add(Me.lblold)
        Me.Controls.Add(Me.txtold)
        Me.Controls.Add(Me.lbla)
        Me.Controls.Add(Me.txta)
        Me.Controls.Add(Me.lblb)
        Me.Controls.Add(Me.txtb)
        Me.Controls.Add(Me.cmdconvert)
        Me.Controls.Add(Me.lblwl)
        Me.Controls.Add(Me.txtwl)
        Me.Controls.Add(Me.lblwr)
        Me.Controls.Add(Me.txtwr)
        Me.Controls.Add(Me.lbloffset)
        Me.Controls.Add(Me.txtoffset)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nabe Offset Convert"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblold As System.Windows.Forms.Label
    Friend WithEvents txtold As System.Windows.Forms.TextBox
    Friend WithEvents lbla As System.Windows.Forms.Label
    Friend WithEvents txta As System.Windows.Forms.TextBox
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents txtb As System.Windows.Forms.TextBox
    Friend WithEvents cmdconvert As System.Windows.Forms.Button
    Friend WithEvents lblwl As System.Windows.Forms.Label
    Friend WithEvents txtwl As System.Windows.Forms.TextBox
    Friend WithEvents lblwr As System.Windows.Forms.Label
    Friend WithEvents txtwr As System.Windows.Forms.TextBox
    Friend WithEvents lbloffset As System.Windows.Forms.Label
    Friend WithEvents txtoffset As System.Windows.Forms.TextBox
End Class
