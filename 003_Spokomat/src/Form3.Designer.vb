<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
    Me.components = New System.ComponentModel.Container()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.CheckBox1 = New System.Windows.Forms.CheckBox()
    Me.cmddonate = New System.Windows.Forms.Button()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.cmbamount = New System.Windows.Forms.ComboBox()
    Me.cmdclose = New System.Windows.Forms.Button()
    Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(20, 18)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(121, 13)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "Liebe Einspeichfreunde,"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(19, 44)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(381, 13)
    Me.Label2.TabIndex = 1
    Me.Label2.Text = "Spokomat ist Freeware. Du kannst es solange kostenlos benützen wie du willst."
    '
    'Label3
    '
    Me.Label3.Location = New System.Drawing.Point(20, 75)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(403, 46)
    Me.Label3.TabIndex = 2
    Me.Label3.Text = "Wenn dir diese Software gefällt und sie mit einer Spende unterstützen willst, kan" & _
    "nst du dies gerne tun. Deine Spende hilft für die zukünftige Entwicklung und mac" & _
    "ht Spokomat noch besser."
    '
    'Label4
    '
    Me.Label4.Location = New System.Drawing.Point(132, 134)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(138, 46)
    Me.Label4.TabIndex = 3
    Me.Label4.Text = "Wähle einfach einen Betrag aus der Liste aus und drücke auf Spenden."
    '
    'CheckBox1
    '
    Me.CheckBox1.AutoSize = True
    Me.CheckBox1.Location = New System.Drawing.Point(23, 198)
    Me.CheckBox1.Name = "CheckBox1"
    Me.CheckBox1.Size = New System.Drawing.Size(150, 17)
    Me.CheckBox1.TabIndex = 4
    Me.CheckBox1.Text = "Dialog beim starten zeigen"
    Me.CheckBox1.UseVisualStyleBackColor = True
    '
    'cmddonate
    '
    Me.cmddonate.Location = New System.Drawing.Point(342, 134)
    Me.cmddonate.Name = "cmddonate"
    Me.cmddonate.Size = New System.Drawing.Size(81, 29)
    Me.cmddonate.TabIndex = 5
    Me.cmddonate.Text = "Spenden"
    Me.cmddonate.UseVisualStyleBackColor = True
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = My.Resources.Resources.paypal
    Me.PictureBox1.Location = New System.Drawing.Point(23, 134)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(90, 48)
    Me.PictureBox1.TabIndex = 6
    Me.PictureBox1.TabStop = False
    '
    'cmbamount
    '
    Me.cmbamount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbamount.FormattingEnabled = True
    Me.cmbamount.Items.AddRange(New Object() {"2 Euro", "5 Euro", "10 Euro", "20 Euro"})
    Me.cmbamount.Location = New System.Drawing.Point(264, 134)
    Me.cmbamount.Name = "cmbamount"
    Me.cmbamount.Size = New System.Drawing.Size(60, 21)
    Me.cmbamount.TabIndex = 7
    '
    'cmdclose
    '
    Me.cmdclose.Location = New System.Drawing.Point(342, 169)
    Me.cmdclose.Name = "cmdclose"
    Me.cmdclose.Size = New System.Drawing.Size(80, 29)
    Me.cmdclose.TabIndex = 8
    Me.cmdclose.Text = "Schliessen"
    Me.cmdclose.UseVisualStyleBackColor = True
    '
    'Form3
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(435, 222)
    Me.Controls.Add(Me.cmdclose)
    Me.Controls.Add(Me.cmbamount)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.cmddonate)
    Me.Controls.Add(Me.CheckBox1)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Location = New System.Drawing.Point(300, 300)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Form3"
    Me.Text = "Support Spokomat"
    Me.TopMost = True
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmddonate As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbamount As System.Windows.Forms.ComboBox
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
End Class
