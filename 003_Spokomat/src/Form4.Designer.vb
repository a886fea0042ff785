<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtpairlacing = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtpairspokes = New System.Windows.Forms.TextBox()
        Me.txthubdistance = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtpairresult = New System.Windows.Forms.TextBox()
        Me.btnpaircalc = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txthubpcd = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txthubangle = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 11)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(356, 73)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'txtpairlacing
        '
        Me.txtpairlacing.Location = New System.Drawing.Point(371, 105)
        Me.txtpairlacing.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtpairlacing.Name = "txtpairlacing"
        Me.txtpairlacing.Size = New System.Drawing.Size(28, 22)
        Me.txtpairlacing.TabIndex = 1
        Me.txtpairlacing.Text = "2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(77, 113)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Lacing"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(408, 108)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "x"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(77, 143)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(223, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Distance between nearest hub holes"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(77, 84)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Spokes per side"
        '
        'txtpairspokes
        '
        Me.txtpairspokes.Location = New System.Drawing.Point(371, 75)
        Me.txtpairspokes.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtpairspokes.Name = "txtpairspokes"
        Me.txtpairspokes.Size = New System.Drawing.Size(28, 22)
        Me.txtpairspokes.TabIndex = 6
        Me.txtpairspokes.Text = "10"
        '
        'txthubdistance
        '
        Me.txthubdistance.Location = New System.Drawing.Point(371, 139)
        Me.txthubdistance.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txthubdistance.Name = "txthubdistance"
        Me.txthubdistance.Size = New System.Drawing.Size(52, 22)
        Me.txthubdistance.TabIndex = 7
        Me.txthubdistance.Text = "5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(103, 246)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Results in lacing:"
        '
        'txtpairresult
        '
        Me.txtpairresult.Location = New System.Drawing.Point(227, 242)
        Me.txtpairresult.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtpairresult.Name = "txtpairresult"
        Me.txtpairresult.ReadOnly = True
        Me.txtpairresult.Size = New System.Drawing.Size(73, 22)
        Me.txtpairresult.TabIndex = 10
        '
        'btnpaircalc
        '
        Me.btnpaircalc.Location = New System.Drawing.Point(20, 207)
        Me.btnpaircalc.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnpaircalc.Name = "btnpaircalc"
        Me.btnpaircalc.Size = New System.Drawing.Size(67, 28)
        Me.btnpaircalc.TabIndex = 11
        Me.btnpaircalc.Text = "Calc"
        Me.btnpaircalc.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(317, 246)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 16)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "x"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(433, 143)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "mm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(77, 174)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 16)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "PCD hub"
        '
        'txthubpcd
        '
        Me.txthubpcd.Location = New System.Drawing.Point(371, 170)
        Me.txthubpcd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txthubpcd.Name = "txthubpcd"
        Me.txthubpcd.Size = New System.Drawing.Size(52, 22)
        Me.txthubpcd.TabIndex = 16
        Me.txthubpcd.Text = "38"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(433, 174)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 16)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "mm"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(103, 213)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 16)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "hub angle A"
        '
        'txthubangle
        '
        Me.txthubangle.Location = New System.Drawing.Point(227, 209)
        Me.txthubangle.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txthubangle.Name = "txthubangle"
        Me.txthubangle.ReadOnly = True
        Me.txthubangle.Size = New System.Drawing.Size(73, 22)
        Me.txthubangle.TabIndex = 19
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 306)
        Me.Controls.Add(Me.txthubangle)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txthubpcd)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnpaircalc)
        Me.Controls.Add(Me.txtpairresult)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txthubdistance)
        Me.Controls.Add(Me.txtpairspokes)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtpairlacing)
        Me.Controls.Add(Me.Label1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Form4"
        Me.Text = "Paired Spoking Hub Tool"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents txtpairlacing As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtpairspokes As TextBox
    Friend WithEvents txthubdistance As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txtpairresult As TextBox
    Friend WithEvents btnpaircalc As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txthubpcd As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txthubangle As TextBox
End Class
