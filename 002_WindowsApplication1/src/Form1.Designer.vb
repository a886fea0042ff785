<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.cmbshifter = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbderail = New System.Windows.Forms.ComboBox
        Me.cmbchainring = New System.Windows.Forms.ComboBox
        Me.cmbchain = New System.Windows.Forms.ComboBox
        Me.cmbsprocket = New System.Windows.Forms.ComboBox
        Me.txtsprocket = New System.Windows.Forms.TextBox
        Me.txtchain = New System.Windows.Forms.TextBox
        Me.txtderail = New System.Windows.Forms.TextBox
        Me.txtshifter = New System.Windows.Forms.TextBox
        Me.cmbderail2 = New System.Windows.Forms.ComboBox
        Me.txtderail2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtshiftdistance = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtshiftdiff = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtresult = New System.Windows.Forms.TextBox
        Me.txttipchain = New System.Windows.Forms.TextBox
        Me.txttipchainring = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtsprockettotalwidth = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtsprocketwidth = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtspacerwidth = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtshiftdistancecomplete = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtshiftdiffcomplete = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtresult2 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtsprockettotalwidth2 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbshifter
        '
        Me.cmbshifter.FormattingEnabled = True
        Me.cmbshifter.Items.AddRange(New Object() {"Campa 8x", "Campa pre 2001 9x", "Campa 2001+ 9x", "Campa 10x", "Campa 11x", "DuraAce pre 1997 8x", "Shimano 6x", "Shimano 7x", "Shimano 8x", "Shimano 9x", "Shimano 10x STI", "Shimano 10x Dynasys", "Shimano 11x STI", "Shimano 11x Dynasys", "Sram 1:1 7x", "Sram 1:1 8x", "Sram 1:1 9x", "Sram 10x Exact-Actuation", "Sram 11x Exact-Actuation", "Sram 11x X-Actuation"})
        Me.cmbshifter.Location = New System.Drawing.Point(76, 12)
        Me.cmbshifter.Name = "cmbshifter"
        Me.cmbshifter.Size = New System.Drawing.Size(121, 21)
        Me.cmbshifter.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Shifter"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Schaltwerk"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Kurbel"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Kette"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Ritzel"
        '
        'cmbderail
        '
        Me.cmbderail.FormattingEnabled = True
        Me.cmbderail.Items.AddRange(New Object() {"Campa 8x", "Campa pre 2001 9x", "Campa 2001+ 9x", "Campa 10x", "Campa 11x", "DuraAce pre 1997 8x", "Shimano 6x", "Shimano 7x", "Shimano 8x", "Shimano 9x", "Shimano 10x STI", "Shimano 10x Dynasys", "Shimano 11x STI", "Shimano 11x Dynasys", "Sram 1:1 MTB old", "Sram 10x Exact-Actuation", "Sram 11x Exact-Actuation", "Sram 11x X-Actuation"})
        Me.cmbderail.Location = New System.Drawing.Point(76, 36)
        Me.cmbderail.Name = "cmbderail"
        Me.cmbderail.Size = New System.Drawing.Size(121, 21)
        Me.cmbderail.TabIndex = 6
        '
        'cmbchainring
        '
        Me.cmbchainring.FormattingEnabled = True
        Me.cmbchainring.Items.AddRange(New Object() {"5x/6x", "7x/8x", "9/10x", "11x"})
        Me.cmbchainring.Location = New System.Drawing.Point(76, 115)
        Me.cmbchainring.Name = "cmbchainring"
        Me.cmbchainring.Size = New System.Drawing.Size(121, 21)
        Me.cmbchainring.TabIndex = 7
        '
        'cmbchain
        '
        Me.cmbchain.FormattingEnabled = True
        Me.cmbchain.Items.AddRange(New Object() {"5x/6x BMX", "6x/7x/8x", "9x", "10x Campa old", "10x", "11x"})
        Me.cmbchain.Location = New System.Drawing.Point(76, 63)
        Me.cmbchain.Name = "cmbchain"
        Me.cmbchain.Size = New System.Drawing.Size(121, 21)
        Me.cmbchain.TabIndex = 8
        '
        'cmbsprocket
        '
        Me.cmbsprocket.FormattingEnabled = True
        Me.cmbsprocket.Items.AddRange(New Object() {"Campa 8x", "Campa 9x", "Campa 10x", "Campa 11x", "Sachs 7x", "Sachs pre 1998 8x", "Sachs 1998+ 8x", "Shimano 5x", "Shimano 6x", "Shimano IG 7x", "Shimano HG 7x", "Shimano 8x", "Shimano 9x", "Shimano 10x", "Shimano 11x STI", "Shimano 11x Dynasys", "Sram 7x", "Sram 8x", "Sram 9x", "Sram 10x", "Sram 11x MTB", "Sram 11x Road"})
        Me.cmbsprocket.Location = New System.Drawing.Point(76, 90)
        Me.cmbsprocket.Name = "cmbsprocket"
        Me.cmbsprocket.Size = New System.Drawing.Size(102, 21)
        Me.cmbsprocket.TabIndex = 9
        '
        'txtsprocket
        '
        Me.txtsprocket.Location = New System.Drawing.Point(252, 91)
        Me.txtsprocket.Name = "txtsprocket"
        Me.txtsprocket.ReadOnly = True
        Me.txtsprocket.Size = New System.Drawing.Size(37, 20)
        Me.txtsprocket.TabIndex = 13
        '
        'txtchain
        '
        Me.txtchain.Location = New System.Drawing.Point(274, 65)
        Me.txtchain.Name = "txtchain"
        Me.txtchain.ReadOnly = True
        Me.txtchain.Size = New System.Drawing.Size(57, 20)
        Me.txtchain.TabIndex = 15
        '
        'txtderail
        '
        Me.txtderail.Location = New System.Drawing.Point(320, 37)
        Me.txtderail.Name = "txtderail"
        Me.txtderail.ReadOnly = True
        Me.txtderail.Size = New System.Drawing.Size(57, 20)
        Me.txtderail.TabIndex = 16
        '
        'txtshifter
        '
        Me.txtshifter.Location = New System.Drawing.Point(425, 11)
        Me.txtshifter.Name = "txtshifter"
        Me.txtshifter.ReadOnly = True
        Me.txtshifter.Size = New System.Drawing.Size(57, 20)
        Me.txtshifter.TabIndex = 17
        '
        'cmbderail2
        '
        Me.cmbderail2.FormattingEnabled = True
        Me.cmbderail2.Items.AddRange(New Object() {"Erst Schaltwerk auswählen"})
        Me.cmbderail2.Location = New System.Drawing.Point(7, 19)
        Me.cmbderail2.Name = "cmbderail2"
        Me.cmbderail2.Size = New System.Drawing.Size(154, 21)
        Me.cmbderail2.TabIndex = 18
        '
        'txtderail2
        '
        Me.txtderail2.Location = New System.Drawing.Point(263, 229)
        Me.txtderail2.Name = "txtderail2"
        Me.txtderail2.ReadOnly = True
        Me.txtderail2.Size = New System.Drawing.Size(57, 20)
        Me.txtderail2.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 229)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(230, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Hebelverhältnis Schaltwerk mit gew. Klemmung"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(304, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Einholweg Durchschnitt"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(202, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Original Hebelverhältnis"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(203, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Breite"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(184, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Schaltschritt"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 259)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(238, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Schaltschritt Schaltwerk mit gewählter Klemmung"
        '
        'txtshiftdistance
        '
        Me.txtshiftdistance.Location = New System.Drawing.Point(263, 256)
        Me.txtshiftdistance.Name = "txtshiftdistance"
        Me.txtshiftdistance.ReadOnly = True
        Me.txtshiftdistance.Size = New System.Drawing.Size(57, 20)
        Me.txtshiftdistance.TabIndex = 28
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 289)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(248, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Fehldifferenz Schaltwerk/Kassette pro Schaltschritt"
        '
        'txtshiftdiff
        '
        Me.txtshiftdiff.Location = New System.Drawing.Point(263, 286)
        Me.txtshiftdiff.Name = "txtshiftdiff"
        Me.txtshiftdiff.ReadOnly = True
        Me.txtshiftdiff.Size = New System.Drawing.Size(57, 20)
        Me.txtshiftdiff.TabIndex = 30
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(488, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(337, 69)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "mm"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(326, 259)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 13)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "mm"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(326, 289)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "mm"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(326, 232)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(12, 13)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "x"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(383, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "x"
        '
        'txtresult
        '
        Me.txtresult.Location = New System.Drawing.Point(358, 286)
        Me.txtresult.Name = "txtresult"
        Me.txtresult.ReadOnly = True
        Me.txtresult.Size = New System.Drawing.Size(397, 20)
        Me.txtresult.TabIndex = 39
        '
        'txttipchain
        '
        Me.txttipchain.Location = New System.Drawing.Point(366, 65)
        Me.txttipchain.Name = "txttipchain"
        Me.txttipchain.ReadOnly = True
        Me.txttipchain.Size = New System.Drawing.Size(298, 20)
        Me.txttipchain.TabIndex = 40
        '
        'txttipchainring
        '
        Me.txttipchainring.Location = New System.Drawing.Point(205, 115)
        Me.txttipchainring.Name = "txttipchainring"
        Me.txttipchainring.ReadOnly = True
        Me.txttipchainring.Size = New System.Drawing.Size(579, 20)
        Me.txttipchainring.TabIndex = 41
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 379)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(714, 13)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "Achtung! Schaltschritt, Ritzelbreite, Einholweg Shifter sind n. immer 100% bekann" & _
            "t! Insbesondere bei neueren Komponenten."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(759, 285)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 21)
        Me.Button1.TabIndex = 44
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtsprockettotalwidth
        '
        Me.txtsprockettotalwidth.Location = New System.Drawing.Point(571, 91)
        Me.txtsprockettotalwidth.Name = "txtsprockettotalwidth"
        Me.txtsprockettotalwidth.ReadOnly = True
        Me.txtsprockettotalwidth.Size = New System.Drawing.Size(37, 20)
        Me.txtsprockettotalwidth.TabIndex = 45
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(614, 94)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "mm"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(488, 96)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(87, 13)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "Schwenkbereich"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(289, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 13)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "Ritzelbreite Ø"
        '
        'txtsprocketwidth
        '
        Me.txtsprocketwidth.Location = New System.Drawing.Point(358, 91)
        Me.txtsprocketwidth.Name = "txtsprocketwidth"
        Me.txtsprocketwidth.ReadOnly = True
        Me.txtsprocketwidth.Size = New System.Drawing.Size(37, 20)
        Me.txtsprocketwidth.TabIndex = 49
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(398, 96)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 13)
        Me.Label26.TabIndex = 51
        Me.Label26.Text = "Spacer"
        '
        'txtspacerwidth
        '
        Me.txtspacerwidth.Location = New System.Drawing.Point(445, 91)
        Me.txtspacerwidth.Name = "txtspacerwidth"
        Me.txtspacerwidth.ReadOnly = True
        Me.txtspacerwidth.Size = New System.Drawing.Size(37, 20)
        Me.txtspacerwidth.TabIndex = 52
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 319)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(206, 13)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = "Schwenkbereich Schaltwerk durch Shifter"
        '
        'txtshiftdistancecomplete
        '
        Me.txtshiftdistancecomplete.Location = New System.Drawing.Point(263, 316)
        Me.txtshiftdistancecomplete.Name = "txtshiftdistancecomplete"
        Me.txtshiftdistancecomplete.ReadOnly = True
        Me.txtshiftdistancecomplete.Size = New System.Drawing.Size(57, 20)
        Me.txtshiftdistancecomplete.TabIndex = 54
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(326, 319)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 55
        Me.Label25.Text = "mm"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 348)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(206, 13)
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "Fehldifferenz Schaltwerk/Kassette gesamt"
        '
        'txtshiftdiffcomplete
        '
        Me.txtshiftdiffcomplete.Location = New System.Drawing.Point(263, 345)
        Me.txtshiftdiffcomplete.Name = "txtshiftdiffcomplete"
        Me.txtshiftdiffcomplete.ReadOnly = True
        Me.txtshiftdiffcomplete.Size = New System.Drawing.Size(57, 20)
        Me.txtshiftdiffcomplete.TabIndex = 57
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(326, 348)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 13)
        Me.Label28.TabIndex = 58
        Me.Label28.Text = "mm"
        '
        'txtresult2
        '
        Me.txtresult2.Location = New System.Drawing.Point(358, 345)
        Me.txtresult2.Name = "txtresult2"
        Me.txtresult2.ReadOnly = True
        Me.txtresult2.Size = New System.Drawing.Size(395, 20)
        Me.txtresult2.TabIndex = 59
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(759, 344)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 21)
        Me.Button2.TabIndex = 60
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 392)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(662, 13)
        Me.Label31.TabIndex = 64
        Me.Label31.Text = "Auch verschlissene Schaltzüge und Hüllen können eine Verzögerung und Reduzierung " & _
            "des Schaltschritts bewirken."
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Road/Fitness", "MTB"})
        Me.ComboBox1.Location = New System.Drawing.Point(76, 141)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 65
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Road/Fitness", "MTB"})
        Me.ComboBox2.Location = New System.Drawing.Point(203, 11)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(95, 21)
        Me.ComboBox2.TabIndex = 66
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 144)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(66, 13)
        Me.Label32.TabIndex = 68
        Me.Label32.Text = "Umwerfertyp"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(204, 142)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(580, 20)
        Me.TextBox2.TabIndex = 69
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.cmbderail2)
        Me.GroupBox1.Location = New System.Drawing.Point(358, 169)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(426, 111)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Klemmung Schaltwerk"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.empty
        Me.PictureBox1.Location = New System.Drawing.Point(191, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(226, 91)
        Me.PictureBox1.TabIndex = 43
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 405)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(608, 13)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Shimano Road = STI, Shimano MTB = Dynasys, SRAM Road = Exact Actuation, SRAM MTB " & _
            "= X-Actuation"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(643, 94)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(69, 13)
        Me.Label29.TabIndex = 72
        Me.Label29.Text = "Gesamtbreite"
        '
        'txtsprockettotalwidth2
        '
        Me.txtsprockettotalwidth2.Location = New System.Drawing.Point(718, 90)
        Me.txtsprockettotalwidth2.Name = "txtsprockettotalwidth2"
        Me.txtsprockettotalwidth2.ReadOnly = True
        Me.txtsprockettotalwidth2.Size = New System.Drawing.Size(37, 20)
        Me.txtsprockettotalwidth2.TabIndex = 73
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(761, 94)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 13)
        Me.Label30.TabIndex = 74
        Me.Label30.Text = "mm"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(514, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(270, 13)
        Me.Label33.TabIndex = 75
        Me.Label33.Text = "Achtung: Gemessen von Gang 2 bis vorletzten"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(453, 34)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(331, 13)
        Me.Label34.TabIndex = 76
        Me.Label34.Text = "Gang. Die äußeren Gangwege sind größer als notwendig!"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 426)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtsprockettotalwidth2)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtresult2)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.txtshiftdiffcomplete)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtshiftdistancecomplete)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtspacerwidth)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtsprocketwidth)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtsprockettotalwidth)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txttipchainring)
        Me.Controls.Add(Me.txttipchain)
        Me.Controls.Add(Me.txtresult)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtshiftdiff)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtshiftdistance)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtderail2)
        Me.Controls.Add(Me.txtshifter)
        Me.Controls.Add(Me.txtderail)
        Me.Controls.Add(Me.txtchain)
        Me.Controls.Add(Me.txtsprocket)
        Me.Controls.Add(Me.cmbsprocket)
        Me.Controls.Add(Me.cmbchain)
        Me.Controls.Add(Me.cmbchainring)
        Me.Controls.Add(Me.cmbderail)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbshifter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Shiftmixer"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbshifter As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbderail As System.Windows.Forms.ComboBox
    Friend WithEvents cmbchainring As System.Windows.Forms.ComboBox
    Friend WithEvents cmbchain As System.Windows.Forms.ComboBox
    Friend WithEvents cmbsprocket As System.Windows.Forms.ComboBox
    Friend WithEvents txtsprocket As System.Windows.Forms.TextBox
    Friend WithEvents txtchain As System.Windows.Forms.TextBox
    Friend WithEvents txtderail As System.Windows.Forms.TextBox
    Friend WithEvents txtshifter As System.Windows.Forms.TextBox
    Friend WithEvents cmbderail2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtderail2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtshiftdistance As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtshiftdiff As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtresult As System.Windows.Forms.TextBox
    Friend WithEvents txttipchain As System.Windows.Forms.TextBox
    Friend WithEvents txttipchainring As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtsprockettotalwidth As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtsprocketwidth As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtspacerwidth As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtshiftdistancecomplete As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtshiftdiffcomplete As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtresult2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtsprockettotalwidth2 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label

End Class
