<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txterd = New System.Windows.Forms.MaskedTextBox()
        Me.txtwlwr = New System.Windows.Forms.MaskedTextBox()
        Me.txtlace = New System.Windows.Forms.MaskedTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txttk = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txthubhole = New System.Windows.Forms.MaskedTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtspokecount = New System.Windows.Forms.MaskedTextBox()
        Me.cmdcalc = New System.Windows.Forms.Button()
        Me.txtresspokelength = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txterd
        '
        Me.txterd.Location = New System.Drawing.Point(188, 6)
        Me.txterd.Name = "txterd"
        Me.txterd.Size = New System.Drawing.Size(40, 20)
        Me.txterd.TabIndex = 95
        Me.txterd.Text = "540"
        '
        'txtwlwr
        '
        Me.txtwlwr.Location = New System.Drawing.Point(188, 55)
        Me.txtwlwr.Name = "txtwlwr"
        Me.txtwlwr.Size = New System.Drawing.Size(40, 20)
        Me.txtwlwr.TabIndex = 96
        Me.txtwlwr.Text = "24,8"
        '
        'txtlace
        '
        Me.txtlace.Location = New System.Drawing.Point(188, 121)
        Me.txtlace.Name = "txtlace"
        Me.txtlace.Size = New System.Drawing.Size(40, 20)
        Me.txtlace.TabIndex = 97
        Me.txtlace.Text = "3"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(2, 124)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "Kreuzung"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 98
        Me.Label1.Text = "ERD"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(2, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 13)
        Me.Label11.TabIndex = 100
        Me.Label11.Text = "Anzahl Speichen"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(2, 58)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(181, 13)
        Me.Label34.TabIndex = 101
        Me.Label34.Text = "Flansch Mitte-Naben Mitte (WL/WR)"
        '
        'txttk
        '
        Me.txttk.Location = New System.Drawing.Point(188, 30)
        Me.txttk.Name = "txttk"
        Me.txttk.Size = New System.Drawing.Size(40, 20)
        Me.txttk.TabIndex = 103
        Me.txttk.Text = "44"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(2, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(183, 13)
        Me.Label6.TabIndex = 102
        Me.Label6.Text = "Nabenteilkreisdurchmesser P.C.D. (d)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(234, 33)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 13)
        Me.Label28.TabIndex = 105
        Me.Label28.Text = "mm"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(234, 9)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 13)
        Me.Label31.TabIndex = 104
        Me.Label31.Text = "mm"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(234, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "mm"
        '
        'txthubhole
        '
        Me.txthubhole.Location = New System.Drawing.Point(188, 98)
        Me.txthubhole.Name = "txthubhole"
        Me.txthubhole.Size = New System.Drawing.Size(40, 20)
        Me.txthubhole.TabIndex = 110
        Me.txthubhole.Text = "2,5"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(234, 101)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 13)
        Me.Label32.TabIndex = 109
        Me.Label32.Text = "mm"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(2, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(148, 13)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "Speichenlochdurchemsser (S)"
        '
        'txtspokecount
        '
        Me.txtspokecount.Location = New System.Drawing.Point(188, 76)
        Me.txtspokecount.Name = "txtspokecount"
        Me.txtspokecount.Size = New System.Drawing.Size(40, 20)
        Me.txtspokecount.TabIndex = 111
        Me.txtspokecount.Text = "16"
        '
        'cmdcalc
        '
        Me.cmdcalc.BackColor = System.Drawing.Color.DimGray
        Me.cmdcalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcalc.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdcalc.Location = New System.Drawing.Point(5, 144)
        Me.cmdcalc.Name = "cmdcalc"
        Me.cmdcalc.Size = New System.Drawing.Size(43, 23)
        Me.cmdcalc.TabIndex = 112
        Me.cmdcalc.Text = "Calc"
        Me.cmdcalc.UseVisualStyleBackColor = False
        '
        'txtresspokelength
        '
        Me.txtresspokelength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresspokelength.Location = New System.Drawing.Point(178, 146)
        Me.txtresspokelength.Name = "txtresspokelength"
        Me.txtresspokelength.Size = New System.Drawing.Size(50, 20)
        Me.txtresspokelength.TabIndex = 113
        Me.txtresspokelength.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(234, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 114
        Me.Label2.Text = "mm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(81, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 115
        Me.Label4.Text = "Speichenlänge"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, 179)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(207, 13)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "Hinweis: Berechnung ist nur für eine Seite!"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(261, 201)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtresspokelength)
        Me.Controls.Add(Me.cmdcalc)
        Me.Controls.Add(Me.txtspokecount)
        Me.Controls.Add(Me.txthubhole)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txttk)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.txtlace)
        Me.Controls.Add(Me.txtwlwr)
        Me.Controls.Add(Me.txterd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(300, 300)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Quick Calc"
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents txterd As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtwlwr As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtlace As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txttk As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txthubhole As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtspokecount As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmdcalc As System.Windows.Forms.Button
    Friend WithEvents txtresspokelength As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
