Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.lblerdmm1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblerdmm1.Name = "lblerdmm1"
        Me.lblerdmm1.Size = New System.Drawing.Size(30, 17)
        Me.lblerdmm1.TabIndex = 47
        Me.lblerdmm1.Text = "mm"
        '
        'lblerd
        '
        Me.lblerd.AutoSize = True
        Me.lblerd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblerd.Location = New System.Drawing.Point(9, 142)
        Me.lblerd.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblerd.Name = "lblerd"
        Me.lblerd.Size = New System.Drawing.Size(236, 20)
        Me.lblerd.TabIndex = 2
        Me.lblerd.Text = "ERD (Effective Rim Diameter)"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtrimcomment)
        Me.GroupBox7.Controls.Add(Me.cmbrimtype)
        Me.GroupBox7.Controls.Add(Me.cmbrimmodel)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 23)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(512, 76)
        Me.GroupBox7.TabIndex = 167
        Me.GroupBox7.TabStop = False
        '
        'txtrimcomment
        '
        Me.txtrimcomment.Location = New System.Drawing.Point(8, 42)
        Me.txtrimcomment.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrimcomment.Name = "txtrimcomment"
        Me.txtrimcomment.ReadOnly = True
        Me.txtrimcomment.Size = New System.Drawing.Size(492, 23)
        Me.txtrimcomment.TabIndex = 102
        Me.txtrimcomment.TabStop = False
        '
        'cmbrimtype
        '
        Me.cmbrimtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbrimtype.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrimtype.FormattingEnabled = True
        Me.cmbrimtype.Location = New System.Drawing.Point(4, 12)
        Me.cmbrimtype.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbrimtype.Name = "cmbrimtype"
        Me.cmbrimtype.Size = New System.Drawing.Size(213, 21)
        Me.cmbrimtype.TabIndex = 100
        Me.cmbrimtype.TabStop = False
        '
        'cmbrimmodel
        '
        Me.cmbrimmodel.FormattingEnabled = True
        Me.cmbrimmodel.Location = New System.Drawing.Point(227, 12)
        Me.cmbrimmodel.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbrimmodel.Name = "cmbrimmodel"
        Me.cmbrimmodel.Size = New System.Drawing.Size(276, 25)
        Me.cmbrimmodel.Sorted = True
        Me.cmbrimmodel.TabIndex = 101
        Me.cmbrimmodel.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(536, 590)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Nabe"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox4.Controls.Add(Me.chkhubcustom)
        Me.GroupBox4.Controls.Add(Me.Label149)
        Me.GroupBox4.Controls.Add(Me.Label122)
        Me.GroupBox4.Controls.Add(Me.Label123)
        Me.GroupBox4.Controls.Add(Me.cmbhubvrhr)
        Me.GroupBox4.Controls.Add(Me.cmdhubsize)
        Me.GroupBox4.Controls.Add(Me.Label115)
        Me.GroupBox4.Controls.Add(Me.txtrighthubhole)
        Me.GroupBox4.Controls.Add(Me.txthubcomment)
        Me.GroupBox4.Controls.Add(Me.Label93)
        Me.GroupBox4.Controls.Add(Me.txthubweight)
        Me.GroupBox4.Controls.Add(Me.txtrighttk)
        Me.GroupBox4.Controls.Add(Me.txtlefttk)
        Me.GroupBox4.Controls.Add(Me.cmbhubmodel)
        Me.GroupBox4.Controls.Add(Me.txtrightwr1)
        Me.GroupBox4.Controls.Add(Me.txtleftwl1)
        Me.GroupBox4.Controls.Add(Me.Label99)
        Me.GroupBox4.Controls.Add(Me.txtrightwr2)
        Me.GroupBox4.Controls.Add(Me.txtleftwl2)
        Me.GroupBox4.Controls.Add(Me.txtlefthubhole)
        Me.GroupBox4.Controls.Add(Me.chkflange1)
        Me.GroupBox4.Controls.Add(Me.chkflange2)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.lblwl2wr2)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.lblwlwr)
        Me.GroupBox4.Controls.Add(Me.lbltk)
        Me.GroupBox4.Controls.Add(Me.lblhubhole)
        Me.GroupBox4.Controls.Add(Me.cmbhubwidth)
        Me.GroupBox4.Controls.Add(Me.lblold)
        Me.GroupBox4.Controls.Add(Me.GroupBox9)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(528, 577)
        Me.GroupBox4.TabIndex = 136
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Nabe"
        '
        'chkhubcustom
        '
        Me.chkhubcustom.AutoSize = True
        Me.chkhubcustom.Location = New System.Drawing.Point(5, 78)
        Me.chkhubcustom.Margin = New System.Windows.Forms.Padding(4)
        Me.chkhubcustom.Name = "chkhubcustom"
        Me.chkhubcustom.Size = New System.Drawing.Size(121, 20)
        Me.chkhubcustom.TabIndex = 204
        Me.chkhubcustom.TabStop = False
        Me.chkhubcustom.Text = "Custom Manual"
        Me.chkhubcustom.UseVisualStyleBackColor = True
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(8, 433)
        Me.Label149.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(62, 16)
        Me.Label149.TabIndex = 182
        Me.Label149.Text = "Label149"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(403, 140)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(68, 20)
        Me.Label122.TabIndex = 181
        Me.Label122.Text = "Rechts"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(271, 140)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(54, 20)
        Me.Label123.TabIndex = 180
        Me.Label123.Text = "Links"
        '
        'cmbhubvrhr
        '
        Me.cmbhubvrhr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbhubvrhr.FormattingEnabled = True
        Me.cmbhubvrhr.Location = New System.Drawing.Point(56, 15)
        Me.cmbhubvrhr.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbhubvrhr.Name = "cmbhubvrhr"
        Me.cmbhubvrhr.Size = New System.Drawing.Size(125, 24)
        Me.cmbhubvrhr.TabIndex = 200
        Me.cmbhubvrhr.TabStop = False
        '
        'cmdhubsize
        '
        Me.cmdhubsize.BackColor = System.Drawing.Color.DimGray
        Me.cmdhubsize.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdhubsize.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdhubsize.Location = New System.Drawing.Point(345, 75)
        Me.cmdhubsize.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdhubsize.Name = "cmdhubsize"
        Me.cmdhubsize.Size = New System.Drawing.Size(171, 26)
        Me.cmdhubsize.TabIndex = 206
        Me.cmdhubsize.TabStop = False
        Me.cmdhubsize.Text = "Nabe korrekt messen?"
        Me.cmdhubsize.UseVisualStyleBackColor = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(493, 267)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(29, 16)
        Me.Label115.TabIndex = 173
        Me.Label115.Text = "mm"
        '
        'txtrighthubhole
        '
        Me.txtrighthubhole.Location = New System.Drawing.Point(404, 263)
        Me.txtrighthubhole.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrighthubhole.Name = "txtrighthubhole"
        Me.txtrighthubhole.Size = New System.Drawing.Size(79, 22)
        Me.txtrighthubhole.TabIndex = 217
        '
        'txthubcomment
        '
        Me.txthubcomment.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthubcomment.Location = New System.Drawing.Point(9, 46)
        Me.txthubcomment.Margin = New System.Windows.Forms.Padding(4)
        Me.txthubcomment.Name = "txthubcomment"
        Me.txthubcomment.ReadOnly = True
        Me.txthubcomment.Size = New System.Drawing.Size(379, 20)
        Me.txthubcomment.TabIndex = 202
        Me.txthubcomment.TabStop = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(495, 49)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(15, 16)
        Me.Label93.TabIndex = 158
        Me.Label93.Text = "g"
        '
        'txthubweight
        '
        Me.txthubweight.Location = New System.Drawing.Point(403, 46)
        Me.txthubweight.Margin = New System.Windows.Forms.Padding(4)
        Me.txthubweight.Name = "txthubweight"
        Me.txthubweight.Size = New System.Drawing.Size(79, 22)
        Me.txthubweight.TabIndex = 203
        Me.txthubweight.TabStop = False
        '
        'txtrighttk
        '
        Me.txtrighttk.Location = New System.Drawing.Point(404, 162)
        Me.txtrighttk.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrighttk.Name = "txtrighttk"
        Me.txtrighttk.Size = New System.Drawing.Size(79, 22)
        Me.txtrighttk.TabIndex = 209
        '
        'txtlefttk
        '
        Me.txtlefttk.Location = New System.Drawing.Point(273, 164)
        Me.txtlefttk.Margin = New System.Windows.Forms.Padding(4)
        Me.txtlefttk.Name = "txtlefttk"
        Me.txtlefttk.Size = New System.Drawing.Size(79, 22)
        Me.txtlefttk.TabIndex = 208
        '
        'cmbhubmodel
        '
        Me.cmbhubmodel.FormattingEnabled = True
        Me.cmbhubmodel.Location = New System.Drawing.Point(184, 15)
        Me.cmbhubmodel.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbhubmodel.Name = "cmbhubmodel"
        Me.cmbhubmodel.Size = New System.Drawing.Size(331, 24)
        Me.cmbhubmodel.Sorted = True
        Me.cmbhubmodel.TabIndex = 201
        Me.cmbhubmodel.TabStop = False
        '
        'txtrightwr1
        '
        Me.txtrightwr1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.txtrightwr1.Location = New System.Drawing.Point(404, 197)
        Me.txtrightwr1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightwr1.Name = "txtrightwr1"
        Me.txtrightwr1.Size = New System.Drawing.Size(79, 22)
        Me.txtrightwr1.TabIndex = 212
        '
        'txtleftwl1
        '
        Me.txtleftwl1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.txtleftwl1.Location = New System.Drawing.Point(273, 198)
        Me.txtleftwl1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftwl1.Name = "txtleftwl1"
        Me.txtleftwl1.Size = New System.Drawing.Size(79, 22)
        Me.txtleftwl1.TabIndex = 211
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(5, 20)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(48, 16)
        Me.Label99.TabIndex = 159
        Me.Label99.Text = "Modell"
        '
        'txtrightwr2
        '
        Me.txtrightwr2.Location = New System.Drawing.Point(404, 229)
        Me.txtrightwr2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightwr2.Name = "txtrightwr2"
        Me.txtrightwr2.ReadOnly = True
        Me.txtrightwr2.Size = New System.Drawing.Size(79, 22)
        Me.txtrightwr2.TabIndex = 215
        '
        'txtleftwl2
        '
        Me.txtleftwl2.Location = New System.Drawing.Point(273, 229)
        Me.txtleftwl2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftwl2.Name = "txtleftwl2"
        Me.txtleftwl2.ReadOnly = True
        Me.txtleftwl2.Size = New System.Drawing.Size(79, 22)
        Me.txtleftwl2.TabIndex = 214
        '
        'txtlefthubhole
        '
        Me.txtlefthubhole.Location = New System.Drawing.Point(273, 263)
        Me.txtlefthubhole.Margin = New System.Windows.Forms.Padding(4)
        Me.txtlefthubhole.Name = "txtlefthubhole"
        Me.txtlefthubhole.Size = New System.Drawing.Size(79, 22)
        Me.txtlefthubhole.TabIndex = 216
        '
        'chkflange1
        '
        Me.chkflange1.AutoSize = True
        Me.chkflange1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.chkflange1.Location = New System.Drawing.Point(248, 199)
        Me.chkflange1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkflange1.Name = "chkflange1"
        Me.chkflange1.Size = New System.Drawing.Size(18, 17)
        Me.chkflange1.TabIndex = 210
        Me.chkflange1.TabStop = False
        Me.chkflange1.UseVisualStyleBackColor = True
        '
        'chkflange2
        '
        Me.chkflange2.AutoSize = True
        Me.chkflange2.Location = New System.Drawing.Point(248, 233)
        Me.chkflange2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkflange2.Name = "chkflange2"
        Me.chkflange2.Size = New System.Drawing.Size(18, 17)
        Me.chkflange2.TabIndex = 213
        Me.chkflange2.TabStop = False
        Me.chkflange2.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(493, 234)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 16)
        Me.Label35.TabIndex = 70
        Me.Label35.Text = "mm"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(361, 234)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 16)
        Me.Label36.TabIndex = 69
        Me.Label36.Text = "mm"
        '
        'lblwl2wr2
        '
        Me.lblwl2wr2.AutoSize = True
        Me.lblwl2wr2.Location = New System.Drawing.Point(3, 234)
        Me.lblwl2wr2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblwl2wr2.Name = "lblwl2wr2"
        Me.lblwl2wr2.Size = New System.Drawing.Size(219, 16)
        Me.lblwl2wr2.TabIndex = 66
        Me.lblwl2wr2.Text = "Flansch Mitte-Naben Mitte (WL/WR)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(361, 267)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 16)
        Me.Label32.TabIndex = 64
        Me.Label32.Text = "mm"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label33.Location = New System.Drawing.Point(205, 127)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(29, 16)
        Me.Label33.TabIndex = 63
        Me.Label33.Text = "mm"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label29.Location = New System.Drawing.Point(493, 201)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 16)
        Me.Label29.TabIndex = 57
        Me.Label29.Text = "mm"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(493, 166)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 16)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "mm"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label19.Location = New System.Drawing.Point(363, 202)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 16)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "mm"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(361, 167)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 16)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "mm"
        '
        'lblwlwr
        '
        Me.lblwlwr.AutoSize = True
        Me.lblwlwr.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblwlwr.Location = New System.Drawing.Point(3, 197)
        Me.lblwlwr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblwlwr.Name = "lblwlwr"
        Me.lblwlwr.Size = New System.Drawing.Size(204, 16)
        Me.lblwlwr.TabIndex = 12
        Me.lblwlwr.Text = "Nabe Aussen-Flansch Mitte (A/B)"
        '
        'lbltk
        '
        Me.lbltk.AutoSize = True
        Me.lbltk.Location = New System.Drawing.Point(3, 162)
        Me.lbltk.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltk.Name = "lbltk"
        Me.lbltk.Size = New System.Drawing.Size(231, 16)
        Me.lbltk.TabIndex = 9
        Me.lbltk.Text = "Nabenteilkreisdurchmesser P.C.D. (d)"
        '
        'lblhubhole
        '
        Me.lblhubhole.AutoSize = True
        Me.lblhubhole.Location = New System.Drawing.Point(3, 267)
        Me.lblhubhole.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblhubhole.Name = "lblhubhole"
        Me.lblhubhole.Size = New System.Drawing.Size(187, 16)
        Me.lblhubhole.TabIndex = 7
        Me.lblhubhole.Text = "Speichenlochdurchmesser (S)"
        '
        'cmbhubwidth
        '
        Me.cmbhubwidth.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cmbhubwidth.FormattingEnabled = True
        Me.cmbhubwidth.Items.AddRange(New Object() {"100", "110", "120", "126", "127", "130", "132", "135", "142", "150", "157"})
        Me.cmbhubwidth.Location = New System.Drawing.Point(115, 123)
        Me.cmbhubwidth.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbhubwidth.Name = "cmbhubwidth"
        Me.cmbhubwidth.Size = New System.Drawing.Size(79, 24)
        Me.cmbhubwidth.TabIndex = 207
        '
        'lblold
        '
        Me.lblold.AutoSize = True
        Me.lblold.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblold.Location = New System.Drawing.Point(3, 127)
        Me.lblold.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblold.Name = "lblold"
        Me.lblold.Size = New System.Drawing.Size(101, 16)
        Me.lblold.TabIndex = 5
        Me.lblold.Text = "Achsbreite OLD"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblhubcor)
        Me.GroupBox9.Controls.Add(Me.Label191)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.numflangewidth)
        Me.GroupBox9.Controls.Add(Me.lblflangewidth)
        Me.GroupBox9.Controls.Add(Me.Label114)
        Me.GroupBox9.Controls.Add(Me.Label113)
        Me.GroupBox9.Controls.Add(Me.numrightflangeext)
        Me.GroupBox9.Controls.Add(Me.numleftflangeext)
        Me.GroupBox9.Controls.Add(Me.Label105)
        Me.GroupBox9.Controls.Add(Me.txtoffset)
        Me.GroupBox9.Controls.Add(Me.lblhubelongation)
        Me.GroupBox9.Controls.Add(Me.lblhuboffset)
        Me.GroupBox9.Controls.Add(Me.txtlefthubcor)
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.Controls.Add(Me.txtrighthubcor)
        Me.GroupBox9.Controls.Add(Me.lblstraightpull)
        Me.GroupBox9.Controls.Add(Me.chkspokestraightpull)
        Me.GroupBox9.Location = New System.Drawing.Point(7, 293)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Size = New System.Drawing.Size(517, 124)
        Me.GroupBox9.TabIndex = 179
        Me.GroupBox9.TabStop = False
        '
        'lblhubcor
        '
        Me.lblhubcor.AutoSize = True
        Me.lblhubcor.Location = New System.Drawing.Point(8, 78)
        Me.lblhubcor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblhubcor.Name = "lblhubcor"
        Me.lblhubcor.Size = New System.Drawing.Size(197, 16)
        Me.lblhubcor.TabIndex = 226
        Me.lblhubcor.TabStop = True
        Me.lblhubcor.Text = "Korrekturlänge Nabenaufnahme"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(8, 102)
        Me.Label191.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(450, 17)
        Me.Label191.TabIndex = 225
        Me.Label191.Text = "Bei Straightpull ist die Kreuzung mit +0.5x zu beaufschlagen."
        Me.Label191.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(167, 48)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 16)
        Me.Label1.TabIndex = 175
        Me.Label1.Text = "mm"
        '
        'numflangewidth
        '
        Me.numflangewidth.DecimalPlaces = 1
        Me.numflangewidth.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numflangewidth.Location = New System.Drawing.Point(112, 46)
        Me.numflangewidth.Margin = New System.Windows.Forms.Padding(4)
        Me.numflangewidth.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numflangewidth.Name = "numflangewidth"
        Me.numflangewidth.Size = New System.Drawing.Size(55, 22)
        Me.numflangewidth.TabIndex = 220
        Me.numflangewidth.TabStop = False
        Me.numflangewidth.Value = New Decimal(New Integer() {32, 0, 0, 65536})
        '
        'lblflangewidth
        '
        Me.lblflangewidth.AutoSize = True
        Me.lblflangewidth.Location = New System.Drawing.Point(7, 50)
        Me.lblflangewidth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblflangewidth.Name = "lblflangewidth"
        Me.lblflangewidth.Size = New System.Drawing.Size(87, 16)
        Me.lblflangewidth.TabIndex = 176
        Me.lblflangewidth.Text = "Flanschdicke"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(484, 20)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(29, 16)
        Me.Label114.TabIndex = 168
        Me.Label114.Text = "mm"
        Me.Label114.Visible = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(359, 18)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(29, 16)
        Me.Label113.TabIndex = 167
        Me.Label113.Text = "mm"
        Me.Label113.Visible = False
        '
        'numrightflangeext
        '
        Me.numrightflangeext.DecimalPlaces = 1
        Me.numrightflangeext.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numrightflangeext.Location = New System.Drawing.Point(397, 16)
        Me.numrightflangeext.Margin = New System.Windows.Forms.Padding(4)
        Me.numrightflangeext.Name = "numrightflangeext"
        Me.numrightflangeext.Size = New System.Drawing.Size(87, 22)
        Me.numrightflangeext.TabIndex = 219
        Me.numrightflangeext.TabStop = False
        '
        'numleftflangeext
        '
        Me.numleftflangeext.DecimalPlaces = 1
        Me.numleftflangeext.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numleftflangeext.Location = New System.Drawing.Point(263, 16)
        Me.numleftflangeext.Margin = New System.Windows.Forms.Padding(4)
        Me.numleftflangeext.Name = "numleftflangeext"
        Me.numleftflangeext.Size = New System.Drawing.Size(87, 22)
        Me.numleftflangeext.TabIndex = 218
        Me.numleftflangeext.TabStop = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(345, 50)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(29, 16)
        Me.Label105.TabIndex = 163
        Me.Label105.Text = "mm"
        '
        'txtoffset
        '
        Me.txtoffset.Location = New System.Drawing.Point(297, 46)
        Me.txtoffset.Margin = New System.Windows.Forms.Padding(4)
        Me.txtoffset.Name = "txtoffset"
        Me.txtoffset.ReadOnly = True
        Me.txtoffset.Size = New System.Drawing.Size(40, 22)
        Me.txtoffset.TabIndex = 221
        Me.txtoffset.TabStop = False
        Me.txtoffset.Text = "0"
        '
        'lblhubelongation
        '
        Me.lblhubelongation.AutoSize = True
        Me.lblhubelongation.Location = New System.Drawing.Point(7, 20)
        Me.lblhubelongation.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblhubelongation.Name = "lblhubelongation"
        Me.lblhubelongation.Size = New System.Drawing.Size(174, 16)
        Me.lblhubelongation.TabIndex = 164
        Me.lblhubelongation.Text = "Weitung Flansch und Bogen"
        '
        'lblhuboffset
        '
        Me.lblhuboffset.AutoSize = True
        Me.lblhuboffset.Location = New System.Drawing.Point(203, 50)
        Me.lblhuboffset.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblhuboffset.Name = "lblhuboffset"
        Me.lblhuboffset.Size = New System.Drawing.Size(72, 16)
        Me.lblhuboffset.TabIndex = 161
        Me.lblhuboffset.Text = "Offset/Dish"
        '
        'txtlefthubcor
        '
        Me.txtlefthubcor.Location = New System.Drawing.Point(263, 74)
        Me.txtlefthubcor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtlefthubcor.Name = "txtlefthubcor"
        Me.txtlefthubcor.Size = New System.Drawing.Size(79, 22)
        Me.txtlefthubcor.TabIndex = 223
        Me.txtlefthubcor.TabStop = False
        Me.txtlefthubcor.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(351, 78)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 16)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "mm"
        Me.Label22.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(476, 78)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 16)
        Me.Label26.TabIndex = 60
        Me.Label26.Text = "mm"
        Me.Label26.Visible = False
        '
        'txtrighthubcor
        '
        Me.txtrighthubcor.Location = New System.Drawing.Point(395, 74)
        Me.txtrighthubcor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrighthubcor.Name = "txtrighthubcor"
        Me.txtrighthubcor.Size = New System.Drawing.Size(79, 22)
        Me.txtrighthubcor.TabIndex = 224
        Me.txtrighthubcor.TabStop = False
        Me.txtrighthubcor.Visible = False
        '
        'lblstraightpull
        '
        Me.lblstraightpull.AutoSize = True
        Me.lblstraightpull.Location = New System.Drawing.Point(393, 50)
        Me.lblstraightpull.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblstraightpull.Name = "lblstraightpull"
        Me.lblstraightpull.Size = New System.Drawing.Size(73, 16)
        Me.lblstraightpull.TabIndex = 130
        Me.lblstraightpull.Text = "Straightpull"
        '
        'chkspokestraightpull
        '
        Me.chkspokestraightpull.AutoSize = True
        Me.chkspokestraightpull.Location = New System.Drawing.Point(480, 50)
        Me.chkspokestraightpull.Margin = New System.Windows.Forms.Padding(4)
        Me.chkspokestraightpull.Name = "chkspokestraightpull"
        Me.chkspokestraightpull.Size = New System.Drawing.Size(18, 17)
        Me.chkspokestraightpull.TabIndex = 222
        Me.chkspokestraightpull.TabStop = False
        Me.chkspokestraightpull.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(536, 590)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Speichen"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.chktwotoonespoking)
        Me.GroupBox1.Controls.Add(Me.cmbrightlace)
        Me.GroupBox1.Controls.Add(Me.cmbleftlace)
        Me.GroupBox1.Controls.Add(Me.chkspokecentral)
        Me.GroupBox1.Controls.Add(Me.cmbrightspokecount)
        Me.GroupBox1.Controls.Add(Me.cmbleftspokecount)
        Me.GroupBox1.Controls.Add(Me.Label130)
        Me.GroupBox1.Controls.Add(Me.Label103)
        Me.GroupBox1.Controls.Add(Me.txtrightspokevendortension)
        Me.GroupBox1.Controls.Add(Me.txtleftspokevendortension)
        Me.GroupBox1.Controls.Add(Me.lblspokevendortension)
        Me.GroupBox1.Controls.Add(Me.txtrightspokedistance)
        Me.GroupBox1.Controls.Add(Me.txtleftspokedistance)
        Me.GroupBox1.Controls.Add(Me.lblspokehead)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtrightspokehead)
        Me.GroupBox1.Controls.Add(Me.txtleftspokehead)
        Me.GroupBox1.Controls.Add(Me.Label124)
        Me.GroupBox1.Controls.Add(Me.Label125)
        Me.GroupBox1.Controls.Add(Me.Label91)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.txtrightspokeweight)
        Me.GroupBox1.Controls.Add(Me.txtleftspokeweight)
        Me.GroupBox1.Controls.Add(Me.lblspokeweight)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label88)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lbllace)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(529, 577)
        Me.GroupBox1.TabIndex = 133
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Speichen"
        '
        'chktwotoonespoking
        '
        Me.chktwotoonespoking.AutoSize = True
        Me.chktwotoonespoking.Location = New System.Drawing.Point(12, 223)
        Me.chktwotoonespoking.Margin = New System.Windows.Forms.Padding(4)
        Me.chktwotoonespoking.Name = "chktwotoonespoking"
        Me.chktwotoonespoking.Size = New System.Drawing.Size(446, 20)
        Me.chktwotoonespoking.TabIndex = 315
        Me.chktwotoonespoking.Text = "2:1 Speichenverteilung (Felgen Lochzahl erforderlich, kein Straightpull!)"
        Me.chktwotoonespoking.UseVisualStyleBackColor = True
        '
        'cmbrightlace
        '
        Me.cmbrightlace.FormattingEnabled = True
        Me.cmbrightlace.Items.AddRange(New Object() {"0", "1", "2", "2,5", "3", "3,5", "4"})
        Me.cmbrightlace.Location = New System.Drawing.Point(404, 74)
        Me.cmbrightlace.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbrightlace.Name = "cmbrightlace"
        Me.cmbrightlace.Size = New System.Drawing.Size(80, 24)
        Me.cmbrightlace.TabIndex = 304
        '
        'cmbleftlace
        '
        Me.cmbleftlace.FormattingEnabled = True
        Me.cmbleftlace.Items.AddRange(New Object() {"0", "1", "2", "2,5", "3", "3,5", "4"})
        Me.cmbleftlace.Location = New System.Drawing.Point(263, 74)
        Me.cmbleftlace.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbleftlace.Name = "cmbleftlace"
        Me.cmbleftlace.Size = New System.Drawing.Size(81, 24)
        Me.cmbleftlace.TabIndex = 303
        '
        'chkspokecentral
        '
        Me.chkspokecentral.AutoSize = True
        Me.chkspokecentral.Checked = True
        Me.chkspokecentral.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkspokecentral.Location = New System.Drawing.Point(13, 23)
        Me.chkspokecentral.Margin = New System.Windows.Forms.Padding(4)
        Me.chkspokecentral.Name = "chkspokecentral"
        Me.chkspokecentral.Size = New System.Drawing.Size(181, 20)
        Me.chkspokecentral.TabIndex = 300
        Me.chkspokecentral.TabStop = False
        Me.chkspokecentral.Text = "Einheitliche Speichen L/R"
        Me.chkspokecentral.UseVisualStyleBackColor = True
        '
        'cmbrightspokecount
        '
        Me.cmbrightspokecount.FormattingEnabled = True
        Me.cmbrightspokecount.Items.AddRange(New Object() {"9", "10", "12", "14", "16", "18"})
        Me.cmbrightspokecount.Location = New System.Drawing.Point(404, 101)
        Me.cmbrightspokecount.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbrightspokecount.Name = "cmbrightspokecount"
        Me.cmbrightspokecount.Size = New System.Drawing.Size(80, 24)
        Me.cmbrightspokecount.TabIndex = 306
        '
        'cmbleftspokecount
        '
        Me.cmbleftspokecount.FormattingEnabled = True
        Me.cmbleftspokecount.Items.AddRange(New Object() {"9", "10", "12", "14", "16", "18"})
        Me.cmbleftspokecount.Location = New System.Drawing.Point(263, 101)
        Me.cmbleftspokecount.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbleftspokecount.Name = "cmbleftspokecount"
        Me.cmbleftspokecount.Size = New System.Drawing.Size(80, 24)
        Me.cmbleftspokecount.TabIndex = 305
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(471, 190)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(47, 16)
        Me.Label130.TabIndex = 213
        Me.Label130.Text = "N/mm²"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(329, 190)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(47, 16)
        Me.Label103.TabIndex = 205
        Me.Label103.Text = "N/mm²"
        '
        'txtrightspokevendortension
        '
        Me.txtrightspokevendortension.Location = New System.Drawing.Point(389, 186)
        Me.txtrightspokevendortension.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokevendortension.Name = "txtrightspokevendortension"
        Me.txtrightspokevendortension.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokevendortension.TabIndex = 314
        Me.txtrightspokevendortension.TabStop = False
        '
        'txtleftspokevendortension
        '
        Me.txtleftspokevendortension.Location = New System.Drawing.Point(243, 186)
        Me.txtleftspokevendortension.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokevendortension.Name = "txtleftspokevendortension"
        Me.txtleftspokevendortension.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokevendortension.TabIndex = 313
        Me.txtleftspokevendortension.TabStop = False
        '
        'lblspokevendortension
        '
        Me.lblspokevendortension.AutoSize = True
        Me.lblspokevendortension.Location = New System.Drawing.Point(8, 190)
        Me.lblspokevendortension.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblspokevendortension.Name = "lblspokevendortension"
        Me.lblspokevendortension.Size = New System.Drawing.Size(191, 16)
        Me.lblspokevendortension.TabIndex = 210
        Me.lblspokevendortension.Text = "Zugfestigkeit Herstellerangabe"
        '
        'txtrightspokedistance
        '
        Me.txtrightspokedistance.Location = New System.Drawing.Point(444, 156)
        Me.txtrightspokedistance.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokedistance.Name = "txtrightspokedistance"
        Me.txtrightspokedistance.ReadOnly = True
        Me.txtrightspokedistance.Size = New System.Drawing.Size(39, 22)
        Me.txtrightspokedistance.TabIndex = 312
        Me.txtrightspokedistance.TabStop = False
        '
        'txtleftspokedistance
        '
        Me.txtleftspokedistance.Location = New System.Drawing.Point(303, 156)
        Me.txtleftspokedistance.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokedistance.Name = "txtleftspokedistance"
        Me.txtleftspokedistance.ReadOnly = True
        Me.txtleftspokedistance.Size = New System.Drawing.Size(39, 22)
        Me.txtleftspokedistance.TabIndex = 310
        Me.txtleftspokedistance.TabStop = False
        '
        'lblspokehead
        '
        Me.lblspokehead.AutoSize = True
        Me.lblspokehead.Location = New System.Drawing.Point(8, 160)
        Me.lblspokehead.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblspokehead.Name = "lblspokehead"
        Me.lblspokehead.Size = New System.Drawing.Size(210, 16)
        Me.lblspokehead.TabIndex = 207
        Me.lblspokehead.Text = "Ø Kopf / Abstand Nachbarspeiche"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(492, 160)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 16)
        Me.Label18.TabIndex = 206
        Me.Label18.Text = "mm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(351, 160)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 16)
        Me.Label13.TabIndex = 205
        Me.Label13.Text = "mm"
        '
        'txtrightspokehead
        '
        Me.txtrightspokehead.Location = New System.Drawing.Point(403, 156)
        Me.txtrightspokehead.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokehead.Name = "txtrightspokehead"
        Me.txtrightspokehead.Size = New System.Drawing.Size(39, 22)
        Me.txtrightspokehead.TabIndex = 311
        Me.txtrightspokehead.TabStop = False
        '
        'txtleftspokehead
        '
        Me.txtleftspokehead.Location = New System.Drawing.Point(263, 156)
        Me.txtleftspokehead.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokehead.Name = "txtleftspokehead"
        Me.txtleftspokehead.Size = New System.Drawing.Size(39, 22)
        Me.txtleftspokehead.TabIndex = 309
        Me.txtleftspokehead.TabStop = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(411, 20)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(68, 20)
        Me.Label124.TabIndex = 202
        Me.Label124.Text = "Rechts"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(283, 20)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(54, 20)
        Me.Label125.TabIndex = 201
        Me.Label125.Text = "Links"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(492, 132)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(15, 16)
        Me.Label91.TabIndex = 157
        Me.Label91.Text = "g"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(349, 132)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(15, 16)
        Me.Label90.TabIndex = 156
        Me.Label90.Text = "g"
        '
        'txtrightspokeweight
        '
        Me.txtrightspokeweight.Location = New System.Drawing.Point(403, 128)
        Me.txtrightspokeweight.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokeweight.Name = "txtrightspokeweight"
        Me.txtrightspokeweight.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokeweight.TabIndex = 308
        Me.txtrightspokeweight.TabStop = False
        '
        'txtleftspokeweight
        '
        Me.txtleftspokeweight.Location = New System.Drawing.Point(261, 128)
        Me.txtleftspokeweight.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokeweight.Name = "txtleftspokeweight"
        Me.txtleftspokeweight.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokeweight.TabIndex = 307
        Me.txtleftspokeweight.TabStop = False
        '
        'lblspokeweight
        '
        Me.lblspokeweight.AutoSize = True
        Me.lblspokeweight.Location = New System.Drawing.Point(8, 132)
        Me.lblspokeweight.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblspokeweight.Name = "lblspokeweight"
        Me.lblspokeweight.Size = New System.Drawing.Size(207, 16)
        Me.lblspokeweight.TabIndex = 154
        Me.lblspokeweight.Text = "Gewicht pro Speiche (Std 260mm)"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(359, 46)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 302
        Me.ComboBox2.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(184, 46)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 301
        Me.ComboBox1.TabStop = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(8, 48)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(105, 16)
        Me.Label88.TabIndex = 151
        Me.Label88.Text = "Speichenmodell"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(491, 105)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 16)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "x"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(489, 81)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 16)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "x"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(352, 105)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 16)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "x"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(352, 81)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 16)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "x"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 105)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(107, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Anzahl Speichen"
        '
        'lbllace
        '
        Me.lbllace.AutoSize = True
        Me.lbllace.Location = New System.Drawing.Point(8, 78)
        Me.lbllace.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbllace.Name = "lbllace"
        Me.lbllace.Size = New System.Drawing.Size(62, 16)
        Me.lbllace.TabIndex = 18
        Me.lbllace.Text = "Kreuzung"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label198)
        Me.GroupBox8.Controls.Add(Me.Label197)
        Me.GroupBox8.Controls.Add(Me.txtrightspokebreaktensionmeasured)
        Me.GroupBox8.Controls.Add(Me.txtleftspokebreaktensionmeasured)
        Me.GroupBox8.Controls.Add(Me.lblbreaktensionmeasured)
        Me.GroupBox8.Controls.Add(Me.lblanglea)
        Me.GroupBox8.Controls.Add(Me.Label131)
        Me.GroupBox8.Controls.Add(Me.txtrightspoketensionrelative)
        Me.GroupBox8.Controls.Add(Me.txtleftspoketensionrelative)
        Me.GroupBox8.Controls.Add(Me.lblstress)
        Me.GroupBox8.Controls.Add(Me.txtresrightspokeanglebeta)
        Me.GroupBox8.Controls.Add(Me.txtresleftspokeanglebeta)
        Me.GroupBox8.Controls.Add(Me.txtresrightspokeangledelta)
        Me.GroupBox8.Controls.Add(Me.txtresleftspokeangledelta)
        Me.GroupBox8.Controls.Add(Me.txtstressspokenewton2)
        Me.GroupBox8.Controls.Add(Me.txtrightelastspoke)
        Me.GroupBox8.Controls.Add(Me.Label121)
        Me.GroupBox8.Controls.Add(Me.Label120)
        Me.GroupBox8.Controls.Add(Me.Label119)
        Me.GroupBox8.Controls.Add(Me.Label116)
        Me.GroupBox8.Controls.Add(Me.txtstressspokecount2)
        Me.GroupBox8.Controls.Add(Me.txtstressspokecount1)
        Me.GroupBox8.Controls.Add(Me.txtstressspokenewton1)
        Me.GroupBox8.Controls.Add(Me.Label118)
        Me.GroupBox8.Controls.Add(Me.txtstresskg)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.txtleftelastspoke)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.txtrightspokebreaktensionvendor)
        Me.GroupBox8.Controls.Add(Me.txtleftspokebreaktensionvendor)
        Me.GroupBox8.Controls.Add(Me.lblbreaktensionvendor)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.txtrightspokemaxtension)
        Me.GroupBox8.Controls.Add(Me.txtleftspokemaxtension)
        Me.GroupBox8.Controls.Add(Me.lblmaxspoketension)
        Me.GroupBox8.Controls.Add(Me.chkrightheadoutside)
        Me.GroupBox8.Controls.Add(Me.chkleftheadoutside)
        Me.GroupBox8.Controls.Add(Me.lblspokeheadoutside)
        Me.GroupBox8.Controls.Add(Me.Label117)
        Me.GroupBox8.Controls.Add(Me.chkleftheadinside)
        Me.GroupBox8.Controls.Add(Me.chkrightheadinside)
        Me.GroupBox8.Controls.Add(Me.lblspokeheadinside)
        Me.GroupBox8.Controls.Add(Me.Label71)
        Me.GroupBox8.Controls.Add(Me.txtrightspoketensionpercent)
        Me.GroupBox8.Controls.Add(Me.txtleftspoketensionpercent)
        Me.GroupBox8.Controls.Add(Me.lblspoketensionpercent)
        Me.GroupBox8.Controls.Add(Me.txtresrightspokelat)
        Me.GroupBox8.Controls.Add(Me.txtresleftspokelat)
        Me.GroupBox8.Controls.Add(Me.txtresrightspokeangle)
        Me.GroupBox8.Controls.Add(Me.txtresleftspokeangle)
        Me.GroupBox8.Controls.Add(Me.Label69)
        Me.GroupBox8.Controls.Add(Me.txtleftspoketension)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.txtrightspoketension)
        Me.GroupBox8.Controls.Add(Me.lblspoketensioncalc)
        Me.GroupBox8.Controls.Add(Me.chkspokeelongate)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Location = New System.Drawing.Point(4, 251)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(519, 319)
        Me.GroupBox8.TabIndex = 200
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Berechnete Werte"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(491, 156)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(17, 16)
        Me.Label198.TabIndex = 396
        Me.Label198.Text = "N"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(375, 158)
        Me.Label197.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(17, 16)
        Me.Label197.TabIndex = 395
        Me.Label197.Text = "N"
        '
        'txtrightspokebreaktensionmeasured
        '
        Me.txtrightspokebreaktensionmeasured.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightspokebreaktensionmeasured.Location = New System.Drawing.Point(407, 153)
        Me.txtrightspokebreaktensionmeasured.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokebreaktensionmeasured.Name = "txtrightspokebreaktensionmeasured"
        Me.txtrightspokebreaktensionmeasured.ReadOnly = True
        Me.txtrightspokebreaktensionmeasured.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokebreaktensionmeasured.TabIndex = 394
        Me.txtrightspokebreaktensionmeasured.TabStop = False
        '
        'txtleftspokebreaktensionmeasured
        '
        Me.txtleftspokebreaktensionmeasured.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftspokebreaktensionmeasured.Location = New System.Drawing.Point(287, 154)
        Me.txtleftspokebreaktensionmeasured.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokebreaktensionmeasured.Name = "txtleftspokebreaktensionmeasured"
        Me.txtleftspokebreaktensionmeasured.ReadOnly = True
        Me.txtleftspokebreaktensionmeasured.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokebreaktensionmeasured.TabIndex = 393
        Me.txtleftspokebreaktensionmeasured.TabStop = False
        '
        'lblbreaktensionmeasured
        '
        Me.lblbreaktensionmeasured.AutoSize = True
        Me.lblbreaktensionmeasured.Location = New System.Drawing.Point(8, 158)
        Me.lblbreaktensionmeasured.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblbreaktensionmeasured.Name = "lblbreaktensionmeasured"
        Me.lblbreaktensionmeasured.Size = New System.Drawing.Size(151, 16)
        Me.lblbreaktensionmeasured.TabIndex = 392
        Me.lblbreaktensionmeasured.Text = "Zugfestigkeit/gemessen"
        '
        'lblanglea
        '
        Me.lblanglea.AutoSize = True
        Me.lblanglea.Location = New System.Drawing.Point(8, 217)
        Me.lblanglea.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblanglea.Name = "lblanglea"
        Me.lblanglea.Size = New System.Drawing.Size(150, 16)
        Me.lblanglea.TabIndex = 391
        Me.lblanglea.TabStop = True
        Me.lblanglea.Text = "Winkel alpha/beta/delta"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(247, 28)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(47, 16)
        Me.Label131.TabIndex = 207
        Me.Label131.Text = "N/mm²"
        '
        'txtrightspoketensionrelative
        '
        Me.txtrightspoketensionrelative.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightspoketensionrelative.Location = New System.Drawing.Point(203, 25)
        Me.txtrightspoketensionrelative.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspoketensionrelative.Name = "txtrightspoketensionrelative"
        Me.txtrightspoketensionrelative.ReadOnly = True
        Me.txtrightspoketensionrelative.Size = New System.Drawing.Size(41, 22)
        Me.txtrightspoketensionrelative.TabIndex = 316
        Me.txtrightspoketensionrelative.TabStop = False
        '
        'txtleftspoketensionrelative
        '
        Me.txtleftspoketensionrelative.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftspoketensionrelative.Location = New System.Drawing.Point(161, 25)
        Me.txtleftspoketensionrelative.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspoketensionrelative.Name = "txtleftspoketensionrelative"
        Me.txtleftspoketensionrelative.ReadOnly = True
        Me.txtleftspoketensionrelative.Size = New System.Drawing.Size(41, 22)
        Me.txtleftspoketensionrelative.TabIndex = 315
        Me.txtleftspoketensionrelative.TabStop = False
        '
        'lblstress
        '
        Me.lblstress.AutoSize = True
        Me.lblstress.Location = New System.Drawing.Point(5, 58)
        Me.lblstress.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblstress.Name = "lblstress"
        Me.lblstress.Size = New System.Drawing.Size(139, 16)
        Me.lblstress.TabIndex = 390
        Me.lblstress.TabStop = True
        Me.lblstress.Text = "Belastung Fahrbetrieb"
        '
        'txtresrightspokeanglebeta
        '
        Me.txtresrightspokeanglebeta.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspokeanglebeta.Location = New System.Drawing.Point(425, 213)
        Me.txtresrightspokeanglebeta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspokeanglebeta.Name = "txtresrightspokeanglebeta"
        Me.txtresrightspokeanglebeta.ReadOnly = True
        Me.txtresrightspokeanglebeta.Size = New System.Drawing.Size(39, 22)
        Me.txtresrightspokeanglebeta.TabIndex = 337
        Me.txtresrightspokeanglebeta.TabStop = False
        '
        'txtresleftspokeanglebeta
        '
        Me.txtresleftspokeanglebeta.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspokeanglebeta.Location = New System.Drawing.Point(279, 213)
        Me.txtresleftspokeanglebeta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspokeanglebeta.Name = "txtresleftspokeanglebeta"
        Me.txtresleftspokeanglebeta.ReadOnly = True
        Me.txtresleftspokeanglebeta.Size = New System.Drawing.Size(39, 22)
        Me.txtresleftspokeanglebeta.TabIndex = 334
        Me.txtresleftspokeanglebeta.TabStop = False
        '
        'txtresrightspokeangledelta
        '
        Me.txtresrightspokeangledelta.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspokeangledelta.Location = New System.Drawing.Point(467, 213)
        Me.txtresrightspokeangledelta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspokeangledelta.Name = "txtresrightspokeangledelta"
        Me.txtresrightspokeangledelta.ReadOnly = True
        Me.txtresrightspokeangledelta.Size = New System.Drawing.Size(39, 22)
        Me.txtresrightspokeangledelta.TabIndex = 338
        Me.txtresrightspokeangledelta.TabStop = False
        '
        'txtresleftspokeangledelta
        '
        Me.txtresleftspokeangledelta.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspokeangledelta.Location = New System.Drawing.Point(323, 213)
        Me.txtresleftspokeangledelta.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspokeangledelta.Name = "txtresleftspokeangledelta"
        Me.txtresleftspokeangledelta.ReadOnly = True
        Me.txtresleftspokeangledelta.Size = New System.Drawing.Size(39, 22)
        Me.txtresleftspokeangledelta.TabIndex = 335
        Me.txtresleftspokeangledelta.TabStop = False
        '
        'txtstressspokenewton2
        '
        Me.txtstressspokenewton2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtstressspokenewton2.Location = New System.Drawing.Point(425, 54)
        Me.txtstressspokenewton2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtstressspokenewton2.Name = "txtstressspokenewton2"
        Me.txtstressspokenewton2.ReadOnly = True
        Me.txtstressspokenewton2.Size = New System.Drawing.Size(39, 22)
        Me.txtstressspokenewton2.TabIndex = 324
        Me.txtstressspokenewton2.TabStop = False
        '
        'txtrightelastspoke
        '
        Me.txtrightelastspoke.Location = New System.Drawing.Point(191, 87)
        Me.txtrightelastspoke.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightelastspoke.Name = "txtrightelastspoke"
        Me.txtrightelastspoke.Size = New System.Drawing.Size(41, 22)
        Me.txtrightelastspoke.TabIndex = 326
        Me.txtrightelastspoke.TabStop = False
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(460, 59)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(43, 16)
        Me.Label121.TabIndex = 198
        Me.Label121.Text = "N Zug"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(319, 59)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(55, 16)
        Me.Label120.TabIndex = 197
        Me.Label120.Text = "N Druck"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(409, 58)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(13, 16)
        Me.Label119.TabIndex = 196
        Me.Label119.Text = "x"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(259, 62)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(13, 16)
        Me.Label116.TabIndex = 195
        Me.Label116.Text = "x"
        '
        'txtstressspokecount2
        '
        Me.txtstressspokecount2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtstressspokecount2.Location = New System.Drawing.Point(389, 54)
        Me.txtstressspokecount2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtstressspokecount2.Name = "txtstressspokecount2"
        Me.txtstressspokecount2.ReadOnly = True
        Me.txtstressspokecount2.Size = New System.Drawing.Size(19, 22)
        Me.txtstressspokecount2.TabIndex = 323
    End Sub

End Class
