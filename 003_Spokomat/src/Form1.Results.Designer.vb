Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(343, 68)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(17, 16)
        Me.Label94.TabIndex = 216
        Me.Label94.Text = "N"
        '
        'txtrightspoketensionwotire
        '
        Me.txtrightspoketensionwotire.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightspoketensionwotire.Location = New System.Drawing.Point(381, 64)
        Me.txtrightspoketensionwotire.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspoketensionwotire.Name = "txtrightspoketensionwotire"
        Me.txtrightspoketensionwotire.ReadOnly = True
        Me.txtrightspoketensionwotire.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspoketensionwotire.TabIndex = 215
        Me.txtrightspoketensionwotire.TabStop = False
        '
        'txtleftspoketensionwotire
        '
        Me.txtleftspoketensionwotire.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftspoketensionwotire.Location = New System.Drawing.Point(255, 64)
        Me.txtleftspoketensionwotire.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspoketensionwotire.Name = "txtleftspoketensionwotire"
        Me.txtleftspoketensionwotire.ReadOnly = True
        Me.txtleftspoketensionwotire.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspoketensionwotire.TabIndex = 214
        Me.txtleftspoketensionwotire.TabStop = False
        '
        'lbltensionwotire
        '
        Me.lbltensionwotire.AutoSize = True
        Me.lbltensionwotire.Location = New System.Drawing.Point(9, 68)
        Me.lbltensionwotire.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltensionwotire.Name = "lbltensionwotire"
        Me.lbltensionwotire.Size = New System.Drawing.Size(162, 16)
        Me.lbltensionwotire.TabIndex = 213
        Me.lbltensionwotire.Text = "Vorspannung ohne Reifen"
        '
        'numairpressure
        '
        Me.numairpressure.DecimalPlaces = 1
        Me.numairpressure.Location = New System.Drawing.Point(398, 15)
        Me.numairpressure.Margin = New System.Windows.Forms.Padding(4)
        Me.numairpressure.Name = "numairpressure"
        Me.numairpressure.Size = New System.Drawing.Size(58, 22)
        Me.numairpressure.TabIndex = 208
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(460, 18)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(27, 16)
        Me.Label112.TabIndex = 211
        Me.Label112.Text = "bar"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(468, 42)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(17, 16)
        Me.Label111.TabIndex = 210
        Me.Label111.Text = "N"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(343, 42)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(17, 16)
        Me.Label110.TabIndex = 209
        Me.Label110.Text = "N"
        '
        'txtrightairreduce
        '
        Me.txtrightairreduce.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightairreduce.Location = New System.Drawing.Point(381, 38)
        Me.txtrightairreduce.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightairreduce.Name = "txtrightairreduce"
        Me.txtrightairreduce.ReadOnly = True
        Me.txtrightairreduce.Size = New System.Drawing.Size(79, 22)
        Me.txtrightairreduce.TabIndex = 207
        Me.txtrightairreduce.TabStop = False
        '
        'txtleftairreduce
        '
        Me.txtleftairreduce.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftairreduce.Location = New System.Drawing.Point(255, 38)
        Me.txtleftairreduce.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftairreduce.Name = "txtleftairreduce"
        Me.txtleftairreduce.ReadOnly = True
        Me.txtleftairreduce.Size = New System.Drawing.Size(79, 22)
        Me.txtleftairreduce.TabIndex = 206
        Me.txtleftairreduce.TabStop = False
        '
        'chktirepress
        '
        Me.chktirepress.AutoSize = True
        Me.chktirepress.Location = New System.Drawing.Point(321, 17)
        Me.chktirepress.Margin = New System.Windows.Forms.Padding(4)
        Me.chktirepress.Name = "chktirepress"
        Me.chktirepress.Size = New System.Drawing.Size(69, 20)
        Me.chktirepress.TabIndex = 1
        Me.chktirepress.TabStop = False
        Me.chktirepress.Text = "ja/nein"
        Me.chktirepress.UseVisualStyleBackColor = True
        '
        'lbltirepress
        '
        Me.lbltirepress.AutoSize = True
        Me.lbltirepress.Location = New System.Drawing.Point(7, 18)
        Me.lbltirepress.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltirepress.Name = "lbltirepress"
        Me.lbltirepress.Size = New System.Drawing.Size(306, 16)
        Me.lbltirepress.TabIndex = 0
        Me.lbltirepress.Text = "Reifendruck bei Speichenlängung berücksichtigen"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox6.Controls.Add(Me.Label196)
        Me.GroupBox6.Controls.Add(Me.Label195)
        Me.GroupBox6.Controls.Add(Me.Label194)
        Me.GroupBox6.Controls.Add(Me.Label193)
        Me.GroupBox6.Controls.Add(Me.Label72)
        Me.GroupBox6.Controls.Add(Me.Label128)
        Me.GroupBox6.Controls.Add(Me.Label129)
        Me.GroupBox6.Controls.Add(Me.lblresspoke1)
        Me.GroupBox6.Controls.Add(Me.txtresrightspoke1)
        Me.GroupBox6.Controls.Add(Me.txtresleftspoke1)
        Me.GroupBox6.Controls.Add(Me.Label80)
        Me.GroupBox6.Controls.Add(Me.Label95)
        Me.GroupBox6.Controls.Add(Me.txtresweight)
        Me.GroupBox6.Controls.Add(Me.Label96)
        Me.GroupBox6.Controls.Add(Me.Label87)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(517, 107)
        Me.GroupBox6.TabIndex = 161
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ergebnis ohne Speichenlängung"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(483, 21)
        Me.Label196.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(14, 17)
        Me.Label196.TabIndex = 167
        Me.Label196.Text = "x"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(321, 21)
        Me.Label195.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(14, 17)
        Me.Label195.TabIndex = 166
        Me.Label195.Text = "x"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(457, 21)
        Me.Label194.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(0, 17)
        Me.Label194.TabIndex = 165
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(299, 21)
        Me.Label193.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(0, 17)
        Me.Label193.TabIndex = 162
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(144, 21)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(69, 17)
        Me.Label72.TabIndex = 161
        Me.Label72.Text = "Kreuzung"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(375, 20)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(68, 20)
        Me.Label128.TabIndex = 160
        Me.Label128.Text = "Rechts"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(233, 18)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(54, 20)
        Me.Label129.TabIndex = 159
        Me.Label129.Text = "Links"
        '
        'lblresspoke1
        '
        Me.lblresspoke1.AutoSize = True
        Me.lblresspoke1.Location = New System.Drawing.Point(7, 48)
        Me.lblresspoke1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblresspoke1.Name = "lblresspoke1"
        Me.lblresspoke1.Size = New System.Drawing.Size(201, 17)
        Me.lblresspoke1.TabIndex = 43
        Me.lblresspoke1.Text = "Speichenlänge ohne Korrektur"
        '
        'txtresrightspoke1
        '
        Me.txtresrightspoke1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspoke1.Location = New System.Drawing.Point(380, 43)
        Me.txtresrightspoke1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspoke1.Name = "txtresrightspoke1"
        Me.txtresrightspoke1.ReadOnly = True
        Me.txtresrightspoke1.Size = New System.Drawing.Size(79, 23)
        Me.txtresrightspoke1.TabIndex = 44
        Me.txtresrightspoke1.TabStop = False
        '
        'txtresleftspoke1
        '
        Me.txtresleftspoke1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspoke1.Location = New System.Drawing.Point(235, 43)
        Me.txtresleftspoke1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspoke1.Name = "txtresleftspoke1"
        Me.txtresleftspoke1.ReadOnly = True
        Me.txtresleftspoke1.Size = New System.Drawing.Size(79, 23)
        Me.txtresleftspoke1.TabIndex = 42
        Me.txtresleftspoke1.TabStop = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(321, 48)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(30, 17)
        Me.Label80.TabIndex = 78
        Me.Label80.Text = "mm"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(152, 76)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(58, 17)
        Me.Label95.TabIndex = 155
        Me.Label95.Text = "Gewicht"
        '
        'txtresweight
        '
        Me.txtresweight.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresweight.Location = New System.Drawing.Point(235, 73)
        Me.txtresweight.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresweight.Name = "txtresweight"
        Me.txtresweight.ReadOnly = True
        Me.txtresweight.Size = New System.Drawing.Size(79, 23)
        Me.txtresweight.TabIndex = 156
        Me.txtresweight.TabStop = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(325, 78)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(16, 17)
        Me.Label96.TabIndex = 158
        Me.Label96.Text = "g"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(461, 46)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(30, 17)
        Me.Label87.TabIndex = 154
        Me.Label87.Text = "mm"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox5.Controls.Add(Me.Label167)
        Me.GroupBox5.Controls.Add(Me.Label166)
        Me.GroupBox5.Controls.Add(Me.txtresrightspoke3)
        Me.GroupBox5.Controls.Add(Me.txtresleftspoke3)
        Me.GroupBox5.Controls.Add(Me.lblresspoke3)
        Me.GroupBox5.Controls.Add(Me.Label92)
        Me.GroupBox5.Controls.Add(Me.txtresrighthubflangeext)
        Me.GroupBox5.Controls.Add(Me.txtreslefthubflangeext)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Label68)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.txtresrightspokeelongpercent)
        Me.GroupBox5.Controls.Add(Me.txtresleftspokeelongpercent)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.txtresrightspokeelongate)
        Me.GroupBox5.Controls.Add(Me.txtresleftspokeelongate)
        Me.GroupBox5.Controls.Add(Me.Label109)
        Me.GroupBox5.Controls.Add(Me.Label108)
        Me.GroupBox5.Controls.Add(Me.Label86)
        Me.GroupBox5.Controls.Add(Me.Label85)
        Me.GroupBox5.Controls.Add(Me.Label107)
        Me.GroupBox5.Controls.Add(Me.Label84)
        Me.GroupBox5.Controls.Add(Me.Label83)
        Me.GroupBox5.Controls.Add(Me.txtrightelastmid)
        Me.GroupBox5.Controls.Add(Me.Label82)
        Me.GroupBox5.Controls.Add(Me.Label81)
        Me.GroupBox5.Controls.Add(Me.txtleftelastmid)
        Me.GroupBox5.Controls.Add(Me.txtresrightspoke2)
        Me.GroupBox5.Controls.Add(Me.txtresleftspoke2)
        Me.GroupBox5.Controls.Add(Me.Label106)
        Me.GroupBox5.Controls.Add(Me.lblresspoke2)
        Me.GroupBox5.Controls.Add(Me.Label78)
        Me.GroupBox5.Controls.Add(Me.txtresrightspokeelongateend)
        Me.GroupBox5.Controls.Add(Me.txtresleftspokeelongateend)
        Me.GroupBox5.Controls.Add(Me.txtresrightspokeelongatemid)
        Me.GroupBox5.Controls.Add(Me.txtresleftspokeelongatemid)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(7, 249)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(517, 335)
        Me.GroupBox5.TabIndex = 160
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ergebnis mit Berücksichtigung der Längung ohne montierten Reifen"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(469, 240)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(30, 17)
        Me.Label167.TabIndex = 192
        Me.Label167.Text = "mm"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(319, 240)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(30, 17)
        Me.Label166.TabIndex = 191
        Me.Label166.Text = "mm"
        '
        'txtresrightspoke3
        '
        Me.txtresrightspoke3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspoke3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresrightspoke3.Location = New System.Drawing.Point(380, 235)
        Me.txtresrightspoke3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspoke3.Name = "txtresrightspoke3"
        Me.txtresrightspoke3.ReadOnly = True
        Me.txtresrightspoke3.Size = New System.Drawing.Size(79, 23)
        Me.txtresrightspoke3.TabIndex = 190
        Me.txtresrightspoke3.TabStop = False
        '
        'txtresleftspoke3
        '
        Me.txtresleftspoke3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspoke3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresleftspoke3.Location = New System.Drawing.Point(236, 236)
        Me.txtresleftspoke3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspoke3.Name = "txtresleftspoke3"
        Me.txtresleftspoke3.ReadOnly = True
        Me.txtresleftspoke3.Size = New System.Drawing.Size(79, 23)
        Me.txtresleftspoke3.TabIndex = 189
        Me.txtresleftspoke3.TabStop = False
        '
        'lblresspoke3
        '
        Me.lblresspoke3.AutoSize = True
        Me.lblresspoke3.Location = New System.Drawing.Point(11, 239)
        Me.lblresspoke3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblresspoke3.Name = "lblresspoke3"
        Me.lblresspoke3.Size = New System.Drawing.Size(161, 17)
        Me.lblresspoke3.TabIndex = 188
        Me.lblresspoke3.Text = "Gerade Länge gerundet"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(11, 263)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(499, 71)
        Me.Label92.TabIndex = 187
        Me.Label92.Text = "text"
        '
        'txtresrighthubflangeext
        '
        Me.txtresrighthubflangeext.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrighthubflangeext.Location = New System.Drawing.Point(380, 174)
        Me.txtresrighthubflangeext.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrighthubflangeext.Name = "txtresrighthubflangeext"
        Me.txtresrighthubflangeext.ReadOnly = True
        Me.txtresrighthubflangeext.Size = New System.Drawing.Size(77, 23)
        Me.txtresrighthubflangeext.TabIndex = 186
        Me.txtresrighthubflangeext.TabStop = False
        '
        'txtreslefthubflangeext
        '
        Me.txtreslefthubflangeext.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtreslefthubflangeext.Location = New System.Drawing.Point(235, 174)
        Me.txtreslefthubflangeext.Margin = New System.Windows.Forms.Padding(4)
        Me.txtreslefthubflangeext.Name = "txtreslefthubflangeext"
        Me.txtreslefthubflangeext.ReadOnly = True
        Me.txtreslefthubflangeext.Size = New System.Drawing.Size(80, 23)
        Me.txtreslefthubflangeext.TabIndex = 185
        Me.txtreslefthubflangeext.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(469, 177)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(30, 17)
        Me.Label37.TabIndex = 184
        Me.Label37.Text = "mm"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(319, 174)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 17)
        Me.Label34.TabIndex = 183
        Me.Label34.Text = "mm"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(11, 177)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(151, 17)
        Me.Label28.TabIndex = 182
        Me.Label28.Text = "Weitung Nabenflansch"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(469, 145)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(20, 17)
        Me.Label68.TabIndex = 180
        Me.Label68.Text = "%"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(319, 144)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(20, 17)
        Me.Label65.TabIndex = 179
        Me.Label65.Text = "%"
        '
        'txtresrightspokeelongpercent
        '
        Me.txtresrightspokeelongpercent.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspokeelongpercent.Location = New System.Drawing.Point(381, 139)
        Me.txtresrightspokeelongpercent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspokeelongpercent.Name = "txtresrightspokeelongpercent"
        Me.txtresrightspokeelongpercent.ReadOnly = True
        Me.txtresrightspokeelongpercent.Size = New System.Drawing.Size(79, 23)
        Me.txtresrightspokeelongpercent.TabIndex = 171
        Me.txtresrightspokeelongpercent.TabStop = False
        '
        'txtresleftspokeelongpercent
        '
        Me.txtresleftspokeelongpercent.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspokeelongpercent.Location = New System.Drawing.Point(236, 140)
        Me.txtresleftspokeelongpercent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspokeelongpercent.Name = "txtresleftspokeelongpercent"
        Me.txtresleftspokeelongpercent.ReadOnly = True
        Me.txtresleftspokeelongpercent.Size = New System.Drawing.Size(79, 23)
        Me.txtresleftspokeelongpercent.TabIndex = 170
        Me.txtresleftspokeelongpercent.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 145)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 17)
        Me.Label6.TabIndex = 169
        Me.Label6.Text = "Längung Prozent"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(469, 113)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 17)
        Me.Label5.TabIndex = 168
        Me.Label5.Text = "mm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(319, 111)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 17)
        Me.Label4.TabIndex = 167
        Me.Label4.Text = "mm"
        '
        'txtresrightspokeelongate
        '
        Me.txtresrightspokeelongate.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspokeelongate.Location = New System.Drawing.Point(380, 110)
        Me.txtresrightspokeelongate.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspokeelongate.Name = "txtresrightspokeelongate"
        Me.txtresrightspokeelongate.ReadOnly = True
        Me.txtresrightspokeelongate.Size = New System.Drawing.Size(79, 23)
        Me.txtresrightspokeelongate.TabIndex = 166
        Me.txtresrightspokeelongate.TabStop = False
        '
        'txtresleftspokeelongate
        '
        Me.txtresleftspokeelongate.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspokeelongate.Location = New System.Drawing.Point(236, 110)
        Me.txtresleftspokeelongate.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspokeelongate.Name = "txtresleftspokeelongate"
        Me.txtresleftspokeelongate.ReadOnly = True
        Me.txtresleftspokeelongate.Size = New System.Drawing.Size(79, 23)
        Me.txtresleftspokeelongate.TabIndex = 165
        Me.txtresleftspokeelongate.TabStop = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(11, 113)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(117, 17)
        Me.Label109.TabIndex = 164
        Me.Label109.Text = "Längung Gesamt"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(469, 31)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(44, 17)
        Me.Label108.TabIndex = 163
        Me.Label108.Text = "N/mm"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(469, 62)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(30, 17)
        Me.Label86.TabIndex = 153
        Me.Label86.Text = "mm"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(469, 89)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(30, 17)
        Me.Label85.TabIndex = 152
        Me.Label85.Text = "mm"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(319, 31)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(44, 17)
        Me.Label107.TabIndex = 162
        Me.Label107.Text = "N/mm"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(469, 208)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(30, 17)
        Me.Label84.TabIndex = 151
        Me.Label84.Text = "mm"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(319, 208)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(30, 17)
        Me.Label83.TabIndex = 150
        Me.Label83.Text = "mm"
        '
        'txtrightelastmid
        '
        Me.txtrightelastmid.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightelastmid.Location = New System.Drawing.Point(380, 27)
        Me.txtrightelastmid.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightelastmid.Name = "txtrightelastmid"
        Me.txtrightelastmid.ReadOnly = True
        Me.txtrightelastmid.Size = New System.Drawing.Size(79, 23)
        Me.txtrightelastmid.TabIndex = 161
        Me.txtrightelastmid.TabStop = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(319, 86)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(30, 17)
        Me.Label82.TabIndex = 149
        Me.Label82.Text = "mm"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(319, 58)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(30, 17)
        Me.Label81.TabIndex = 148
        Me.Label81.Text = "mm"
        '
        'txtleftelastmid
        '
        Me.txtleftelastmid.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftelastmid.Location = New System.Drawing.Point(235, 27)
        Me.txtleftelastmid.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftelastmid.Name = "txtleftelastmid"
        Me.txtleftelastmid.ReadOnly = True
        Me.txtleftelastmid.Size = New System.Drawing.Size(79, 23)
        Me.txtleftelastmid.TabIndex = 160
        Me.txtleftelastmid.TabStop = False
        '
        'txtresrightspoke2
        '
        Me.txtresrightspoke2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspoke2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresrightspoke2.Location = New System.Drawing.Point(380, 204)
        Me.txtresrightspoke2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspoke2.Name = "txtresrightspoke2"
        Me.txtresrightspoke2.ReadOnly = True
        Me.txtresrightspoke2.Size = New System.Drawing.Size(79, 23)
        Me.txtresrightspoke2.TabIndex = 147
        Me.txtresrightspoke2.TabStop = False
        '
        'txtresleftspoke2
        '
        Me.txtresleftspoke2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspoke2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresleftspoke2.Location = New System.Drawing.Point(236, 204)
        Me.txtresleftspoke2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspoke2.Name = "txtresleftspoke2"
        Me.txtresleftspoke2.ReadOnly = True
        Me.txtresleftspoke2.Size = New System.Drawing.Size(79, 23)
        Me.txtresleftspoke2.TabIndex = 146
        Me.txtresleftspoke2.TabStop = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(11, 31)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(173, 17)
        Me.Label106.TabIndex = 159
        Me.Label106.Text = "Federkonstante c Mittelteil"
        '
        'lblresspoke2
        '
        Me.lblresspoke2.AutoSize = True
        Me.lblresspoke2.Location = New System.Drawing.Point(11, 208)
        Me.lblresspoke2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblresspoke2.Name = "lblresspoke2"
        Me.lblresspoke2.Size = New System.Drawing.Size(224, 17)
        Me.lblresspoke2.TabIndex = 145
        Me.lblresspoke2.Text = "Exakte Speichenlänge mit Korrekt."
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(11, 86)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(172, 17)
        Me.Label78.TabIndex = 144
        Me.Label78.Text = "Längung Speichen Enden"
        '
        'txtresrightspokeelongateend
        '
        Me.txtresrightspokeelongateend.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspokeelongateend.Location = New System.Drawing.Point(380, 84)
        Me.txtresrightspokeelongateend.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspokeelongateend.Name = "txtresrightspokeelongateend"
        Me.txtresrightspokeelongateend.ReadOnly = True
        Me.txtresrightspokeelongateend.Size = New System.Drawing.Size(79, 23)
        Me.txtresrightspokeelongateend.TabIndex = 143
        Me.txtresrightspokeelongateend.TabStop = False
        '
        'txtresleftspokeelongateend
        '
        Me.txtresleftspokeelongateend.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspokeelongateend.Location = New System.Drawing.Point(236, 82)
        Me.txtresleftspokeelongateend.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspokeelongateend.Name = "txtresleftspokeelongateend"
        Me.txtresleftspokeelongateend.ReadOnly = True
        Me.txtresleftspokeelongateend.Size = New System.Drawing.Size(79, 23)
        Me.txtresleftspokeelongateend.TabIndex = 142
        Me.txtresleftspokeelongateend.TabStop = False
        '
        'txtresrightspokeelongatemid
        '
        Me.txtresrightspokeelongatemid.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspokeelongatemid.Location = New System.Drawing.Point(380, 55)
        Me.txtresrightspokeelongatemid.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspokeelongatemid.Name = "txtresrightspokeelongatemid"
        Me.txtresrightspokeelongatemid.ReadOnly = True
        Me.txtresrightspokeelongatemid.Size = New System.Drawing.Size(79, 23)
        Me.txtresrightspokeelongatemid.TabIndex = 141
        Me.txtresrightspokeelongatemid.TabStop = False
        '
        'txtresleftspokeelongatemid
        '
        Me.txtresleftspokeelongatemid.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspokeelongatemid.Location = New System.Drawing.Point(235, 53)
        Me.txtresleftspokeelongatemid.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspokeelongatemid.Name = "txtresleftspokeelongatemid"
        Me.txtresleftspokeelongatemid.ReadOnly = True
        Me.txtresleftspokeelongatemid.Size = New System.Drawing.Size(79, 23)
        Me.txtresleftspokeelongatemid.TabIndex = 140
        Me.txtresleftspokeelongatemid.TabStop = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(11, 58)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(161, 17)
        Me.Label64.TabIndex = 139
        Me.Label64.Text = "Längung Speichen Mitte"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox12)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Size = New System.Drawing.Size(536, 590)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "SoundTensio"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox12.Controls.Add(Me.cmdsoundtensiocopy)
        Me.GroupBox12.Controls.Add(Me.GroupBox14)
        Me.GroupBox12.Controls.Add(Me.GroupBox13)
        Me.GroupBox12.Controls.Add(Me.lbltensio)
        Me.GroupBox12.Controls.Add(Me.Label140)
        Me.GroupBox12.Location = New System.Drawing.Point(3, 4)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Size = New System.Drawing.Size(528, 580)
        Me.GroupBox12.TabIndex = 137
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "SoundTensio (round and non SP spokes tested only) alpha Version"
        '
        'cmdsoundtensiocopy
        '
        Me.cmdsoundtensiocopy.Location = New System.Drawing.Point(236, 287)
        Me.cmdsoundtensiocopy.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdsoundtensiocopy.Name = "cmdsoundtensiocopy"
        Me.cmdsoundtensiocopy.Size = New System.Drawing.Size(207, 25)
        Me.cmdsoundtensiocopy.TabIndex = 202
        Me.cmdsoundtensiocopy.Text = "Werte nach unten kopieren"
        Me.cmdsoundtensiocopy.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.txtrightfreepitch)
        Me.GroupBox14.Controls.Add(Me.txtleftfreepitch)
        Me.GroupBox14.Controls.Add(Me.txtrightspokepitch)
        Me.GroupBox14.Controls.Add(Me.txtleftspokepitch)
        Me.GroupBox14.Controls.Add(Me.Label187)
        Me.GroupBox14.Controls.Add(Me.Label186)
        Me.GroupBox14.Controls.Add(Me.txtrightspokeweightpitch2)
        Me.GroupBox14.Controls.Add(Me.txtleftspokeweightpitch2)
        Me.GroupBox14.Controls.Add(Me.Label185)
        Me.GroupBox14.Controls.Add(Me.cmbrightspokemodelpitch)
        Me.GroupBox14.Controls.Add(Me.cmbleftspokemodelpitch)
        Me.GroupBox14.Controls.Add(Me.Label184)
        Me.GroupBox14.Controls.Add(Me.Label165)
        Me.GroupBox14.Controls.Add(Me.Label168)
        Me.GroupBox14.Controls.Add(Me.Label169)
        Me.GroupBox14.Controls.Add(Me.txtrightspokelengthpitch)
        Me.GroupBox14.Controls.Add(Me.Label179)
        Me.GroupBox14.Controls.Add(Me.txtleftspokelengthpitch)
        Me.GroupBox14.Controls.Add(Me.Label183)
        Me.GroupBox14.Controls.Add(Me.Label170)
        Me.GroupBox14.Controls.Add(Me.Label171)
        Me.GroupBox14.Controls.Add(Me.Label182)
        Me.GroupBox14.Controls.Add(Me.Label172)
        Me.GroupBox14.Controls.Add(Me.txtrightspokeweightpitch)
        Me.GroupBox14.Controls.Add(Me.txtleftspokeweightpitch)
        Me.GroupBox14.Controls.Add(Me.Label173)
        Me.GroupBox14.Controls.Add(Me.Label174)
        Me.GroupBox14.Controls.Add(Me.Label175)
        Me.GroupBox14.Controls.Add(Me.Label176)
        Me.GroupBox14.Controls.Add(Me.Label177)
        Me.GroupBox14.Controls.Add(Me.txtrightkgpitch)
        Me.GroupBox14.Controls.Add(Me.txtleftkgpitch)
        Me.GroupBox14.Controls.Add(Me.Label178)
        Me.GroupBox14.Controls.Add(Me.Label180)
        Me.GroupBox14.Controls.Add(Me.Label181)
        Me.GroupBox14.Location = New System.Drawing.Point(12, 309)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Size = New System.Drawing.Size(505, 263)
        Me.GroupBox14.TabIndex = 201
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Eigene Werte"
        '
        'txtrightfreepitch
        '
        Me.txtrightfreepitch.Location = New System.Drawing.Point(361, 202)
        Me.txtrightfreepitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightfreepitch.Name = "txtrightfreepitch"
        Me.txtrightfreepitch.Size = New System.Drawing.Size(79, 22)
        Me.txtrightfreepitch.TabIndex = 713
        '
        'txtleftfreepitch
        '
        Me.txtleftfreepitch.Location = New System.Drawing.Point(217, 202)
        Me.txtleftfreepitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftfreepitch.Name = "txtleftfreepitch"
        Me.txtleftfreepitch.Size = New System.Drawing.Size(79, 22)
        Me.txtleftfreepitch.TabIndex = 712
        '
        'txtrightspokepitch
        '
        Me.txtrightspokepitch.Location = New System.Drawing.Point(360, 170)
        Me.txtrightspokepitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokepitch.Name = "txtrightspokepitch"
        Me.txtrightspokepitch.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokepitch.TabIndex = 711
        '
        'txtleftspokepitch
        '
        Me.txtleftspokepitch.Location = New System.Drawing.Point(219, 170)
        Me.txtleftspokepitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokepitch.Name = "txtleftspokepitch"
        Me.txtleftspokepitch.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokepitch.TabIndex = 710
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(451, 142)
        Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(15, 16)
        Me.Label187.TabIndex = 234
        Me.Label187.Text = "g"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(316, 142)
        Me.Label186.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(15, 16)
        Me.Label186.TabIndex = 233
        Me.Label186.Text = "g"
        '
        'txtrightspokeweightpitch2
        '
        Me.txtrightspokeweightpitch2.Location = New System.Drawing.Point(360, 138)
        Me.txtrightspokeweightpitch2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokeweightpitch2.Name = "txtrightspokeweightpitch2"
        Me.txtrightspokeweightpitch2.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokeweightpitch2.TabIndex = 709
        '
        'txtleftspokeweightpitch2
        '
        Me.txtleftspokeweightpitch2.Location = New System.Drawing.Point(219, 138)
        Me.txtleftspokeweightpitch2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokeweightpitch2.Name = "txtleftspokeweightpitch2"
        Me.txtleftspokeweightpitch2.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokeweightpitch2.TabIndex = 708
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(5, 142)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(109, 16)
        Me.Label185.TabIndex = 230
        Me.Label185.Text = "Speichengewicht"
        '
        'cmbrightspokemodelpitch
        '
        Me.cmbrightspokemodelpitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbrightspokemodelpitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrightspokemodelpitch.FormattingEnabled = True
        Me.cmbrightspokemodelpitch.Location = New System.Drawing.Point(337, 71)
        Me.cmbrightspokemodelpitch.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbrightspokemodelpitch.Name = "cmbrightspokemodelpitch"
        Me.cmbrightspokemodelpitch.Size = New System.Drawing.Size(159, 21)
        Me.cmbrightspokemodelpitch.TabIndex = 705
        '
        'cmbleftspokemodelpitch
        '
        Me.cmbleftspokemodelpitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbleftspokemodelpitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbleftspokemodelpitch.FormattingEnabled = True
        Me.cmbleftspokemodelpitch.Location = New System.Drawing.Point(153, 71)
        Me.cmbleftspokemodelpitch.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbleftspokemodelpitch.Name = "cmbleftspokemodelpitch"
        Me.cmbleftspokemodelpitch.Size = New System.Drawing.Size(149, 21)
        Me.cmbleftspokemodelpitch.TabIndex = 704
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(5, 75)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(105, 16)
        Me.Label184.TabIndex = 227
        Me.Label184.Text = "Speichenmodell"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(451, 43)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(29, 16)
        Me.Label165.TabIndex = 226
        Me.Label165.Text = "mm"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(312, 43)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(29, 16)
        Me.Label168.TabIndex = 225
        Me.Label168.Text = "mm"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(5, 43)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(98, 16)
        Me.Label169.TabIndex = 224
        Me.Label169.Text = "Speichenlänge"
        '
        'txtrightspokelengthpitch
        '
        Me.txtrightspokelengthpitch.Location = New System.Drawing.Point(361, 39)
        Me.txtrightspokelengthpitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokelengthpitch.Name = "txtrightspokelengthpitch"
        Me.txtrightspokelengthpitch.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokelengthpitch.TabIndex = 703
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(5, 174)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(128, 16)
        Me.Label179.TabIndex = 206
        Me.Label179.Text = "Tonhöhe gemessen"
        '
        'txtleftspokelengthpitch
        '
        Me.txtleftspokelengthpitch.Location = New System.Drawing.Point(219, 39)
        Me.txtleftspokelengthpitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokelengthpitch.Name = "txtleftspokelengthpitch"
        Me.txtleftspokelengthpitch.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokelengthpitch.TabIndex = 702
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(316, 174)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(20, 16)
        Me.Label183.TabIndex = 201
        Me.Label183.Text = "hz"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(5, 108)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(155, 16)
        Me.Label170.TabIndex = 221
        Me.Label170.Text = "Speichengewicht 260mm"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(451, 110)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(15, 16)
        Me.Label171.TabIndex = 220
        Me.Label171.Text = "g"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(451, 174)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(20, 16)
        Me.Label182.TabIndex = 203
        Me.Label182.Text = "hz"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(316, 110)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(15, 16)
        Me.Label172.TabIndex = 219
        Me.Label172.Text = "g"
        '
        'txtrightspokeweightpitch
        '
        Me.txtrightspokeweightpitch.Location = New System.Drawing.Point(360, 105)
        Me.txtrightspokeweightpitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokeweightpitch.Name = "txtrightspokeweightpitch"
        Me.txtrightspokeweightpitch.ReadOnly = True
        Me.txtrightspokeweightpitch.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokeweightpitch.TabIndex = 707
        Me.txtrightspokeweightpitch.TabStop = False
        '
        'txtleftspokeweightpitch
        '
        Me.txtleftspokeweightpitch.Location = New System.Drawing.Point(219, 106)
        Me.txtleftspokeweightpitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokeweightpitch.Name = "txtleftspokeweightpitch"
        Me.txtleftspokeweightpitch.ReadOnly = True
        Me.txtleftspokeweightpitch.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokeweightpitch.TabIndex = 706
        Me.txtleftspokeweightpitch.TabStop = False
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(5, 206)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(177, 16)
        Me.Label173.TabIndex = 216
        Me.Label173.Text = "Freiliegende Speichenlänge"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(451, 206)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(29, 16)
        Me.Label174.TabIndex = 215
        Me.Label174.Text = "mm"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(316, 206)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(29, 16)
        Me.Label175.TabIndex = 214
        Me.Label175.Text = "mm"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(451, 238)
        Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(23, 16)
        Me.Label176.TabIndex = 211
        Me.Label176.Text = "Kg"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(316, 238)
        Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(23, 16)
        Me.Label177.TabIndex = 210
        Me.Label177.Text = "Kg"
        '
        'txtrightkgpitch
        '
        Me.txtrightkgpitch.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightkgpitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrightkgpitch.Location = New System.Drawing.Point(360, 234)
        Me.txtrightkgpitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightkgpitch.Name = "txtrightkgpitch"
        Me.txtrightkgpitch.ReadOnly = True
        Me.txtrightkgpitch.Size = New System.Drawing.Size(79, 23)
        Me.txtrightkgpitch.TabIndex = 715
        Me.txtrightkgpitch.TabStop = False
        '
        'txtleftkgpitch
        '
        Me.txtleftkgpitch.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftkgpitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtleftkgpitch.Location = New System.Drawing.Point(219, 234)
        Me.txtleftkgpitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftkgpitch.Name = "txtleftkgpitch"
        Me.txtleftkgpitch.ReadOnly = True
        Me.txtleftkgpitch.Size = New System.Drawing.Size(79, 23)
        Me.txtleftkgpitch.TabIndex = 714
        Me.txtleftkgpitch.TabStop = False
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(5, 238)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(123, 16)
        Me.Label178.TabIndex = 207
        Me.Label178.Text = "Speichenspannung"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(357, 15)
        Me.Label180.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(68, 20)
        Me.Label180.TabIndex = 205
        Me.Label180.Text = "Rechts"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(215, 15)
        Me.Label181.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(54, 20)
        Me.Label181.TabIndex = 204
        Me.Label181.Text = "Links"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.txtrightpitch2)
        Me.GroupBox13.Controls.Add(Me.Label138)
        Me.GroupBox13.Controls.Add(Me.Label76)
        Me.GroupBox13.Controls.Add(Me.txtleftpitch2)
        Me.GroupBox13.Controls.Add(Me.Label75)
        Me.GroupBox13.Controls.Add(Me.chkundercrossing)
        Me.GroupBox13.Controls.Add(Me.Label24)
        Me.GroupBox13.Controls.Add(Me.Label164)
        Me.GroupBox13.Controls.Add(Me.Label163)
        Me.GroupBox13.Controls.Add(Me.Label161)
        Me.GroupBox13.Controls.Add(Me.txtrightspokepitchlength)
        Me.GroupBox13.Controls.Add(Me.txtleftspokepitchlength)
        Me.GroupBox13.Controls.Add(Me.Label158)
        Me.GroupBox13.Controls.Add(Me.Label157)
        Me.GroupBox13.Controls.Add(Me.Label156)
        Me.GroupBox13.Controls.Add(Me.txtrightspokeweight2)
        Me.GroupBox13.Controls.Add(Me.txtleftspokeweight2)
        Me.GroupBox13.Controls.Add(Me.Label155)
        Me.GroupBox13.Controls.Add(Me.Label154)
        Me.GroupBox13.Controls.Add(Me.Label153)
        Me.GroupBox13.Controls.Add(Me.txtrightspokefreelength)
        Me.GroupBox13.Controls.Add(Me.txtleftspokefreelength)
        Me.GroupBox13.Controls.Add(Me.Label152)
        Me.GroupBox13.Controls.Add(Me.Label151)
        Me.GroupBox13.Controls.Add(Me.Label150)
        Me.GroupBox13.Controls.Add(Me.cmdplay2)
        Me.GroupBox13.Controls.Add(Me.cmdplay1)
        Me.GroupBox13.Controls.Add(Me.Label146)
        Me.GroupBox13.Controls.Add(Me.Label145)
        Me.GroupBox13.Controls.Add(Me.txtrightpitchkg)
        Me.GroupBox13.Controls.Add(Me.txtleftpitchkg)
        Me.GroupBox13.Controls.Add(Me.Label144)
        Me.GroupBox13.Controls.Add(Me.Label142)
        Me.GroupBox13.Controls.Add(Me.Label137)
        Me.GroupBox13.Controls.Add(Me.Label136)
        Me.GroupBox13.Controls.Add(Me.Label135)
        Me.GroupBox13.Controls.Add(Me.txtrightpitch)
        Me.GroupBox13.Controls.Add(Me.Label139)
        Me.GroupBox13.Controls.Add(Me.txtleftpitch)
        Me.GroupBox13.Location = New System.Drawing.Point(12, 20)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Size = New System.Drawing.Size(505, 266)
        Me.GroupBox13.TabIndex = 200
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Werte aus Laufrad"
        '
        'txtrightpitch2
        '
        Me.txtrightpitch2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightpitch2.Location = New System.Drawing.Point(360, 208)
        Me.txtrightpitch2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightpitch2.Name = "txtrightpitch2"
        Me.txtrightpitch2.ReadOnly = True
        Me.txtrightpitch2.Size = New System.Drawing.Size(79, 22)
        Me.txtrightpitch2.TabIndex = 721
        Me.txtrightpitch2.TabStop = False
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(451, 211)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(20, 16)
        Me.Label138.TabIndex = 720
        Me.Label138.Text = "hz"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(311, 211)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(20, 16)
        Me.Label76.TabIndex = 719
        Me.Label76.Text = "hz"
        '
        'txtleftpitch2
        '
        Me.txtleftpitch2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftpitch2.Location = New System.Drawing.Point(219, 208)
        Me.txtleftpitch2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftpitch2.Name = "txtleftpitch2"
        Me.txtleftpitch2.ReadOnly = True
        Me.txtleftpitch2.Size = New System.Drawing.Size(79, 22)
        Me.txtleftpitch2.TabIndex = 718
        Me.txtleftpitch2.TabStop = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(8, 211)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(116, 16)
        Me.Label75.TabIndex = 717
        Me.Label75.Text = "Tonhöhe korrigiert"
        '
        'chkundercrossing
        '
        Me.chkundercrossing.AutoSize = True
        Me.chkundercrossing.Checked = True
        Me.chkundercrossing.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkundercrossing.Location = New System.Drawing.Point(164, 40)
        Me.chkundercrossing.Margin = New System.Windows.Forms.Padding(4)
        Me.chkundercrossing.Name = "chkundercrossing"
        Me.chkundercrossing.Size = New System.Drawing.Size(18, 17)
        Me.chkundercrossing.TabIndex = 716
        Me.chkundercrossing.TabStop = False
        Me.chkundercrossing.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 41)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(131, 16)
        Me.Label24.TabIndex = 200
        Me.Label24.Text = "Speichen unterkreuzt"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(449, 75)
        Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(29, 16)
        Me.Label164.TabIndex = 199
        Me.Label164.Text = "mm"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(311, 75)
        Me.Label163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(29, 16)
        Me.Label163.TabIndex = 198
        Me.Label163.Text = "mm"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(8, 74)
        Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(98, 16)
        Me.Label161.TabIndex = 197
        Me.Label161.Text = "Speichenlänge"
        '
        'txtrightspokepitchlength
        '
        Me.txtrightspokepitchlength.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightspokepitchlength.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.txtrightspokepitchlength.Location = New System.Drawing.Point(360, 71)
        Me.txtrightspokepitchlength.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokepitchlength.Name = "txtrightspokepitchlength"
        Me.txtrightspokepitchlength.ReadOnly = True
        Me.txtrightspokepitchlength.Size = New System.Drawing.Size(81, 22)
        Me.txtrightspokepitchlength.TabIndex = 196
        Me.txtrightspokepitchlength.TabStop = False
        '
        'txtleftspokepitchlength
        '
        Me.txtleftspokepitchlength.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftspokepitchlength.Location = New System.Drawing.Point(218, 71)
        Me.txtleftspokepitchlength.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokepitchlength.Name = "txtleftspokepitchlength"
        Me.txtleftspokepitchlength.ReadOnly = True
        Me.txtleftspokepitchlength.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokepitchlength.TabIndex = 195
        Me.txtleftspokepitchlength.TabStop = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(8, 101)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(109, 16)
        Me.Label158.TabIndex = 194
        Me.Label158.Text = "Speichengewicht"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(450, 101)
        Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(15, 16)
        Me.Label157.TabIndex = 193
        Me.Label157.Text = "g"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(316, 101)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(15, 16)
        Me.Label156.TabIndex = 192
        Me.Label156.Text = "g"
        '
        'txtrightspokeweight2
        '
        Me.txtrightspokeweight2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightspokeweight2.Location = New System.Drawing.Point(360, 98)
        Me.txtrightspokeweight2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokeweight2.Name = "txtrightspokeweight2"
        Me.txtrightspokeweight2.ReadOnly = True
    End Sub

End Class
