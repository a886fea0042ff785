<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.txtrimout = New System.Windows.Forms.TextBox()
        Me.txtair = New System.Windows.Forms.TextBox()
        Me.txttirewidth = New System.Windows.Forms.TextBox()
        Me.txtrimheight = New System.Windows.Forms.TextBox()
        Me.txtrimin = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtresult = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtrimout
        '
        Me.txtrimout.Location = New System.Drawing.Point(255, 12)
        Me.txtrimout.Name = "txtrimout"
        Me.txtrimout.Size = New System.Drawing.Size(59, 20)
        Me.txtrimout.TabIndex = 0
        Me.txtrimout.Text = "580"
        '
        'txtair
        '
        Me.txtair.Location = New System.Drawing.Point(255, 148)
        Me.txtair.Name = "txtair"
        Me.txtair.Size = New System.Drawing.Size(59, 20)
        Me.txtair.TabIndex = 1
        Me.txtair.Text = "3,5"
        '
        'txttirewidth
        '
        Me.txttirewidth.Location = New System.Drawing.Point(255, 122)
        Me.txttirewidth.Name = "txttirewidth"
        Me.txttirewidth.Size = New System.Drawing.Size(59, 20)
        Me.txttirewidth.TabIndex = 2
        Me.txttirewidth.Text = "55"
        '
        'txtrimheight
        '
        Me.txtrimheight.Location = New System.Drawing.Point(255, 64)
        Me.txtrimheight.Name = "txtrimheight"
        Me.txtrimheight.Size = New System.Drawing.Size(59, 20)
        Me.txtrimheight.TabIndex = 3
        Me.txtrimheight.Text = "5"
        '
        'txtrimin
        '
        Me.txtrimin.Location = New System.Drawing.Point(255, 38)
        Me.txtrimin.Name = "txtrimin"
        Me.txtrimin.Size = New System.Drawing.Size(59, 20)
        Me.txtrimin.TabIndex = 4
        Me.txtrimin.Text = "20"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(219, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Felge Aussendurchmesser (nicht ERD) in mm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 151)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Luftdruck in bar"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Reifenbreite in mm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Felgenflanke Innenhöhe in mm"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Felge Innenbreite in mm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(17, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Biegemoment in Nmm"
        '
        'txtresult
        '
        Me.txtresult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresult.Location = New System.Drawing.Point(255, 173)
        Me.txtresult.Name = "txtresult"
        Me.txtresult.Size = New System.Drawing.Size(59, 20)
        Me.txtresult.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(255, 199)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 21)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Calc"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(17, 202)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 46)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Richtwerte: Max. 100.000Nmm bei MTB Disc und max. 130.000 bei Felgenbremse."
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(17, 93)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(136, 17)
        Me.CheckBox1.TabIndex = 14
        Me.CheckBox1.Text = "Felge für Felgenbremse"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 284)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(326, 22)
        Me.StatusBar1.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(18, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(305, 30)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Quelle www.rennrad-news.de/forum/attachments/felgenbelastung-pdf.136029"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 306)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtresult)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtrimin)
        Me.Controls.Add(Me.txtrimheight)
        Me.Controls.Add(Me.txttirewidth)
        Me.Controls.Add(Me.txtair)
        Me.Controls.Add(Me.txtrimout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Biegemoment an Felge durch Luftdruck"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtrimout As System.Windows.Forms.TextBox
    Friend WithEvents txtair As System.Windows.Forms.TextBox
    Friend WithEvents txttirewidth As System.Windows.Forms.TextBox
    Friend WithEvents txtrimheight As System.Windows.Forms.TextBox
    Friend WithEvents txtrimin As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtresult As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class
