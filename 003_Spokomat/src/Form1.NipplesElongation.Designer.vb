Partial Class Form1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtstressspokecount2.TabStop = False
        Me.txtstressspokecount1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtstressspokecount1.Location = New System.Drawing.Point(241, 55)
        Me.txtstressspokecount1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtstressspokecount1.Name = "txtstressspokecount1"
        Me.txtstressspokecount1.ReadOnly = True
        Me.txtstressspokecount1.Size = New System.Drawing.Size(19, 22)
        Me.txtstressspokecount1.TabIndex = 320
        Me.txtstressspokecount1.TabStop = False
        Me.txtstressspokenewton1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtstressspokenewton1.Location = New System.Drawing.Point(276, 55)
        Me.txtstressspokenewton1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtstressspokenewton1.Name = "txtstressspokenewton1"
        Me.txtstressspokenewton1.ReadOnly = True
        Me.txtstressspokenewton1.Size = New System.Drawing.Size(39, 22)
        Me.txtstressspokenewton1.TabIndex = 322
        Me.txtstressspokenewton1.TabStop = False
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(209, 59)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(23, 16)
        Me.Label118.TabIndex = 190
        Me.Label118.Text = "Kg"
        Me.txtstresskg.Location = New System.Drawing.Point(169, 55)
        Me.txtstresskg.Margin = New System.Windows.Forms.Padding(4)
        Me.txtstresskg.Name = "txtstresskg"
        Me.txtstresskg.Size = New System.Drawing.Size(39, 22)
        Me.txtstresskg.TabIndex = 319
        Me.txtstresskg.TabStop = False
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(232, 92)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 16)
        Me.Label9.TabIndex = 187
        Me.Label9.Text = "N/mm²"
        Me.txtleftelastspoke.Location = New System.Drawing.Point(140, 87)
        Me.txtleftelastspoke.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftelastspoke.Name = "txtleftelastspoke"
        Me.txtleftelastspoke.Size = New System.Drawing.Size(41, 22)
        Me.txtleftelastspoke.TabIndex = 325
        Me.txtleftelastspoke.TabStop = False
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(460, 245)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(11, 16)
        Me.Label58.TabIndex = 178
        Me.Label58.Text = "°"
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(324, 247)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(11, 16)
        Me.Label38.TabIndex = 177
        Me.Label38.Text = "°"
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(491, 127)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 16)
        Me.Label16.TabIndex = 174
        Me.Label16.Text = "N"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(375, 127)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 16)
        Me.Label10.TabIndex = 173
        Me.Label10.Text = "N"
        Me.txtrightspokebreaktensionvendor.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightspokebreaktensionvendor.Location = New System.Drawing.Point(405, 123)
        Me.txtrightspokebreaktensionvendor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokebreaktensionvendor.Name = "txtrightspokebreaktensionvendor"
        Me.txtrightspokebreaktensionvendor.ReadOnly = True
        Me.txtrightspokebreaktensionvendor.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokebreaktensionvendor.TabIndex = 330
        Me.txtrightspokebreaktensionvendor.TabStop = False
        Me.txtleftspokebreaktensionvendor.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftspokebreaktensionvendor.Location = New System.Drawing.Point(287, 123)
        Me.txtleftspokebreaktensionvendor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokebreaktensionvendor.Name = "txtleftspokebreaktensionvendor"
        Me.txtleftspokebreaktensionvendor.ReadOnly = True
        Me.txtleftspokebreaktensionvendor.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokebreaktensionvendor.TabIndex = 329
        Me.txtleftspokebreaktensionvendor.TabStop = False
        Me.lblbreaktensionvendor.AutoSize = True
        Me.lblbreaktensionvendor.Location = New System.Drawing.Point(8, 127)
        Me.lblbreaktensionvendor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblbreaktensionvendor.Name = "lblbreaktensionvendor"
        Me.lblbreaktensionvendor.Size = New System.Drawing.Size(144, 16)
        Me.lblbreaktensionvendor.TabIndex = 170
        Me.lblbreaktensionvendor.Text = "Zugfestigkeit Hersteller"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(491, 92)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 16)
        Me.Label8.TabIndex = 169
        Me.Label8.Text = "N"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(375, 92)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 16)
        Me.Label7.TabIndex = 168
        Me.Label7.Text = "N"
        Me.txtrightspokemaxtension.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightspokemaxtension.Location = New System.Drawing.Point(405, 89)
        Me.txtrightspokemaxtension.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokemaxtension.Name = "txtrightspokemaxtension"
        Me.txtrightspokemaxtension.ReadOnly = True
        Me.txtrightspokemaxtension.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokemaxtension.TabIndex = 328
        Me.txtrightspokemaxtension.TabStop = False
        Me.txtleftspokemaxtension.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftspokemaxtension.Location = New System.Drawing.Point(287, 89)
        Me.txtleftspokemaxtension.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokemaxtension.Name = "txtleftspokemaxtension"
        Me.txtleftspokemaxtension.ReadOnly = True
        Me.txtleftspokemaxtension.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokemaxtension.TabIndex = 327
        Me.txtleftspokemaxtension.TabStop = False
        Me.lblmaxspoketension.AutoSize = True
        Me.lblmaxspoketension.Location = New System.Drawing.Point(8, 92)
        Me.lblmaxspoketension.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblmaxspoketension.Name = "lblmaxspoketension"
        Me.lblmaxspoketension.Size = New System.Drawing.Size(111, 16)
        Me.lblmaxspoketension.TabIndex = 165
        Me.lblmaxspoketension.Text = "Elastizitätsgrenze"
        Me.chkrightheadoutside.AutoSize = True
        Me.chkrightheadoutside.Location = New System.Drawing.Point(485, 290)
        Me.chkrightheadoutside.Margin = New System.Windows.Forms.Padding(4)
        Me.chkrightheadoutside.Name = "chkrightheadoutside"
        Me.chkrightheadoutside.Size = New System.Drawing.Size(18, 17)
        Me.chkrightheadoutside.TabIndex = 345
        Me.chkrightheadoutside.TabStop = False
        Me.chkrightheadoutside.UseVisualStyleBackColor = True
        Me.chkleftheadoutside.AutoSize = True
        Me.chkleftheadoutside.Location = New System.Drawing.Point(464, 290)
        Me.chkleftheadoutside.Margin = New System.Windows.Forms.Padding(4)
        Me.chkleftheadoutside.Name = "chkleftheadoutside"
        Me.chkleftheadoutside.Size = New System.Drawing.Size(18, 17)
        Me.chkleftheadoutside.TabIndex = 344
        Me.chkleftheadoutside.TabStop = False
        Me.chkleftheadoutside.UseVisualStyleBackColor = True
        Me.lblspokeheadoutside.AutoSize = True
        Me.lblspokeheadoutside.Location = New System.Drawing.Point(247, 290)
        Me.lblspokeheadoutside.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblspokeheadoutside.Name = "lblspokeheadoutside"
        Me.lblspokeheadoutside.Size = New System.Drawing.Size(194, 16)
        Me.lblspokeheadoutside.TabIndex = 162
        Me.lblspokeheadoutside.Text = "Alle Speichen mit Kopf aussen?"
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(465, 256)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(33, 16)
        Me.Label117.TabIndex = 161
        Me.Label117.Text = "L   R"
        Me.chkleftheadinside.AutoSize = True
        Me.chkleftheadinside.Location = New System.Drawing.Point(464, 273)
        Me.chkleftheadinside.Margin = New System.Windows.Forms.Padding(4)
        Me.chkleftheadinside.Name = "chkleftheadinside"
        Me.chkleftheadinside.Size = New System.Drawing.Size(18, 17)
        Me.chkleftheadinside.TabIndex = 342
        Me.chkleftheadinside.TabStop = False
        Me.chkleftheadinside.UseVisualStyleBackColor = True
        Me.chkrightheadinside.AutoSize = True
        Me.chkrightheadinside.Location = New System.Drawing.Point(485, 273)
        Me.chkrightheadinside.Margin = New System.Windows.Forms.Padding(4)
        Me.chkrightheadinside.Name = "chkrightheadinside"
        Me.chkrightheadinside.Size = New System.Drawing.Size(18, 17)
        Me.chkrightheadinside.TabIndex = 343
        Me.chkrightheadinside.TabStop = False
        Me.chkrightheadinside.UseVisualStyleBackColor = True
        Me.lblspokeheadinside.AutoSize = True
        Me.lblspokeheadinside.Location = New System.Drawing.Point(247, 271)
        Me.lblspokeheadinside.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblspokeheadinside.Name = "lblspokeheadinside"
        Me.lblspokeheadinside.Size = New System.Drawing.Size(182, 16)
        Me.lblspokeheadinside.TabIndex = 158
        Me.lblspokeheadinside.Text = "Alle Speichen mit Kopf innen?"
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(377, 188)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(10, 16)
        Me.Label71.TabIndex = 149
        Me.Label71.Text = ":"
        Me.txtrightspoketensionpercent.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightspoketensionpercent.Location = New System.Drawing.Point(407, 185)
        Me.txtrightspoketensionpercent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspoketensionpercent.Name = "txtrightspoketensionpercent"
        Me.txtrightspoketensionpercent.ReadOnly = True
        Me.txtrightspoketensionpercent.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspoketensionpercent.TabIndex = 332
        Me.txtrightspoketensionpercent.TabStop = False
        Me.txtrightspoketensionpercent.Text = "100"
        Me.txtleftspoketensionpercent.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftspoketensionpercent.Location = New System.Drawing.Point(287, 185)
        Me.txtleftspoketensionpercent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspoketensionpercent.Name = "txtleftspoketensionpercent"
        Me.txtleftspoketensionpercent.ReadOnly = True
        Me.txtleftspoketensionpercent.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspoketensionpercent.TabIndex = 331
        Me.txtleftspoketensionpercent.TabStop = False
        Me.lblspoketensionpercent.AutoSize = True
        Me.lblspoketensionpercent.Location = New System.Drawing.Point(8, 188)
        Me.lblspoketensionpercent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblspoketensionpercent.Name = "lblspoketensionpercent"
        Me.lblspoketensionpercent.Size = New System.Drawing.Size(186, 16)
        Me.lblspoketensionpercent.TabIndex = 146
        Me.lblspoketensionpercent.Text = "Speichenspannungsanteil L/R"
        Me.txtresrightspokelat.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspokelat.Location = New System.Drawing.Point(404, 244)
        Me.txtresrightspokelat.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspokelat.Name = "txtresrightspokelat"
        Me.txtresrightspokelat.ReadOnly = True
        Me.txtresrightspokelat.Size = New System.Drawing.Size(52, 22)
        Me.txtresrightspokelat.TabIndex = 340
        Me.txtresrightspokelat.TabStop = False
        Me.txtresleftspokelat.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspokelat.Location = New System.Drawing.Point(263, 244)
        Me.txtresleftspokelat.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspokelat.Name = "txtresleftspokelat"
        Me.txtresleftspokelat.ReadOnly = True
        Me.txtresleftspokelat.Size = New System.Drawing.Size(52, 22)
        Me.txtresleftspokelat.TabIndex = 339
        Me.txtresleftspokelat.TabStop = False
        Me.txtresrightspokeangle.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresrightspokeangle.Location = New System.Drawing.Point(381, 213)
        Me.txtresrightspokeangle.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightspokeangle.Name = "txtresrightspokeangle"
        Me.txtresrightspokeangle.ReadOnly = True
        Me.txtresrightspokeangle.Size = New System.Drawing.Size(39, 22)
        Me.txtresrightspokeangle.TabIndex = 336
        Me.txtresrightspokeangle.TabStop = False
        Me.txtresleftspokeangle.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtresleftspokeangle.Location = New System.Drawing.Point(237, 213)
        Me.txtresleftspokeangle.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftspokeangle.Name = "txtresleftspokeangle"
        Me.txtresleftspokeangle.ReadOnly = True
        Me.txtresleftspokeangle.Size = New System.Drawing.Size(39, 22)
        Me.txtresleftspokeangle.TabIndex = 333
        Me.txtresleftspokeangle.TabStop = False
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(8, 245)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(104, 16)
        Me.Label69.TabIndex = 138
        Me.Label69.Text = "Lateraler Winkel"
        Me.txtleftspoketension.Location = New System.Drawing.Point(303, 23)
        Me.txtleftspoketension.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspoketension.Name = "txtleftspoketension"
        Me.txtleftspoketension.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspoketension.TabIndex = 317
        Me.txtleftspoketension.TabStop = False
        Me.txtleftspoketension.Text = "0"
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(385, 28)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(17, 16)
        Me.Label67.TabIndex = 135
        Me.Label67.Text = "N"
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(491, 28)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 16)
        Me.Label66.TabIndex = 134
        Me.Label66.Text = "N"
        Me.txtrightspoketension.Location = New System.Drawing.Point(407, 25)
        Me.txtrightspoketension.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspoketension.Name = "txtrightspoketension"
        Me.txtrightspoketension.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspoketension.TabIndex = 318
        Me.txtrightspoketension.TabStop = False
        Me.txtrightspoketension.Text = "0"
        Me.lblspoketensioncalc.AutoSize = True
        Me.lblspoketensioncalc.Location = New System.Drawing.Point(5, 28)
        Me.lblspoketensioncalc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblspoketensioncalc.Name = "lblspoketensioncalc"
        Me.lblspoketensioncalc.Size = New System.Drawing.Size(146, 16)
        Me.lblspoketensioncalc.TabIndex = 132
        Me.lblspoketensioncalc.Text = "Gewählte Vorspannung"
        Me.chkspokeelongate.AutoSize = True
        Me.chkspokeelongate.Checked = True
        Me.chkspokeelongate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkspokeelongate.Location = New System.Drawing.Point(211, 271)
        Me.chkspokeelongate.Margin = New System.Windows.Forms.Padding(4)
        Me.chkspokeelongate.Name = "chkspokeelongate"
        Me.chkspokeelongate.Size = New System.Drawing.Size(18, 17)
        Me.chkspokeelongate.TabIndex = 341
        Me.chkspokeelongate.TabStop = False
        Me.chkspokeelongate.UseVisualStyleBackColor = True
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(8, 271)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(186, 16)
        Me.Label57.TabIndex = 127
        Me.Label57.Text = "Speichenlängung berechnen?"
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Size = New System.Drawing.Size(536, 590)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Nippel"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label199)
        Me.GroupBox2.Controls.Add(Me.Label159)
        Me.GroupBox2.Controls.Add(Me.Label147)
        Me.GroupBox2.Controls.Add(Me.Label126)
        Me.GroupBox2.Controls.Add(Me.Label127)
        Me.GroupBox2.Controls.Add(Me.Label102)
        Me.GroupBox2.Controls.Add(Me.Label101)
        Me.GroupBox2.Controls.Add(Me.numrightnippleshims)
        Me.GroupBox2.Controls.Add(Me.numleftnippleshims)
        Me.GroupBox2.Controls.Add(Me.lblnippleshims)
        Me.GroupBox2.Controls.Add(Me.cmbrightnipplemat)
        Me.GroupBox2.Controls.Add(Me.cmbleftnipplemat)
        Me.GroupBox2.Controls.Add(Me.lblnipplemat)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.lblnipplevendor)
        Me.GroupBox2.Controls.Add(Me.cmbrightnipple)
        Me.GroupBox2.Controls.Add(Me.cmbleftnipple)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtresleftnipplelength)
        Me.GroupBox2.Controls.Add(Me.txtresrightnipplelength)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(517, 572)
        Me.GroupBox2.TabIndex = 134
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Nippel"
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(19, 255)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(480, 62)
        Me.Label20.TabIndex = 414
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(17, 73)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(495, 84)
        Me.Label15.TabIndex = 413
        Me.Label15.Text = "Wurde der ERD (selbst) mit abweichenden Nicht- Standardnippeln gemessen, bitte St" & _
    "andard Nippel auswählen!"
        Me.Label199.Location = New System.Drawing.Point(15, 434)
        Me.Label199.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(480, 68)
        Me.Label199.TabIndex = 412
        Me.Label199.Text = resources.GetString("Label199.Text")
        Me.Label159.Location = New System.Drawing.Point(15, 502)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(485, 66)
        Me.Label159.TabIndex = 206
        Me.Label159.Text = "*** Bei Alu Nippel sollte aus Stabilitätsgründen die Speiche mind. bis zum Anfan" & _
    "g Schlitz reichen. Der Kopf könnte sonst abscheren. Dieses Feld wird nur zur Ge" & _
    "wichtsberechnung verwendet."
        Me.Label147.Location = New System.Drawing.Point(15, 346)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(480, 89)
        Me.Label147.TabIndex = 205
        Me.Label147.Text = resources.GetString("Label147.Text")
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(375, 20)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(68, 20)
        Me.Label126.TabIndex = 204
        Me.Label126.Text = "Rechts"
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(231, 20)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(54, 20)
        Me.Label127.TabIndex = 203
        Me.Label127.Text = "Links"
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(468, 229)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(29, 16)
        Me.Label102.TabIndex = 85
        Me.Label102.Text = "mm"
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(325, 229)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(29, 16)
        Me.Label101.TabIndex = 84
        Me.Label101.Text = "mm"
        Me.numrightnippleshims.DecimalPlaces = 1
        Me.numrightnippleshims.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numrightnippleshims.Location = New System.Drawing.Point(380, 226)
        Me.numrightnippleshims.Margin = New System.Windows.Forms.Padding(4)
        Me.numrightnippleshims.Name = "numrightnippleshims"
        Me.numrightnippleshims.Size = New System.Drawing.Size(87, 22)
        Me.numrightnippleshims.TabIndex = 411
        Me.numrightnippleshims.TabStop = False
        Me.numleftnippleshims.DecimalPlaces = 1
        Me.numleftnippleshims.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numleftnippleshims.Location = New System.Drawing.Point(237, 226)
        Me.numleftnippleshims.Margin = New System.Windows.Forms.Padding(4)
        Me.numleftnippleshims.Name = "numleftnippleshims"
        Me.numleftnippleshims.Size = New System.Drawing.Size(87, 22)
        Me.numleftnippleshims.TabIndex = 410
        Me.numleftnippleshims.TabStop = False
        Me.lblnippleshims.AutoSize = True
        Me.lblnippleshims.Location = New System.Drawing.Point(20, 230)
        Me.lblnippleshims.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblnippleshims.Name = "lblnippleshims"
        Me.lblnippleshims.Size = New System.Drawing.Size(188, 16)
        Me.lblnippleshims.TabIndex = 81
        Me.lblnippleshims.Text = "Nippelunterlegscheiben Dicke"
        Me.cmbrightnipplemat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbrightnipplemat.FormattingEnabled = True
        Me.cmbrightnipplemat.Items.AddRange(New Object() {"Aluminium", "Messing"})
        Me.cmbrightnipplemat.Location = New System.Drawing.Point(379, 193)
        Me.cmbrightnipplemat.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbrightnipplemat.Name = "cmbrightnipplemat"
        Me.cmbrightnipplemat.Size = New System.Drawing.Size(103, 24)
        Me.cmbrightnipplemat.TabIndex = 409
        Me.cmbleftnipplemat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbleftnipplemat.FormattingEnabled = True
        Me.cmbleftnipplemat.Items.AddRange(New Object() {"Aluminium", "Messing"})
        Me.cmbleftnipplemat.Location = New System.Drawing.Point(236, 193)
        Me.cmbleftnipplemat.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbleftnipplemat.Name = "cmbleftnipplemat"
        Me.cmbleftnipplemat.Size = New System.Drawing.Size(104, 24)
        Me.cmbleftnipplemat.TabIndex = 408
        Me.lblnipplemat.AutoSize = True
        Me.lblnipplemat.Location = New System.Drawing.Point(17, 197)
        Me.lblnipplemat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblnipplemat.Name = "lblnipplemat"
        Me.lblnipplemat.Size = New System.Drawing.Size(70, 16)
        Me.lblnipplemat.TabIndex = 78
        Me.lblnipplemat.Text = "Material***"
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(467, 164)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(29, 16)
        Me.Label74.TabIndex = 75
        Me.Label74.Text = "mm"
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(323, 160)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(29, 16)
        Me.Label73.TabIndex = 74
        Me.Label73.Text = "mm"
        Me.lblnipplevendor.AutoSize = True
        Me.lblnipplevendor.Location = New System.Drawing.Point(17, 48)
        Me.lblnipplevendor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblnipplevendor.Name = "lblnipplevendor"
        Me.lblnipplevendor.Size = New System.Drawing.Size(52, 16)
        Me.lblnipplevendor.TabIndex = 73
        Me.lblnipplevendor.Text = "Nippel*"
        Me.cmbrightnipple.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbrightnipple.FormattingEnabled = True
        Me.cmbrightnipple.Items.AddRange(New Object() {"AC", "AC reverse", "CN AC144 14mm", "Custom", "DT Alu 12mm", "DT Alu 14mm", "DT Alu 16mm", "DT Brass 12mm", "DT Brass 14mm", "DT Brass 16mm", "DT Prolock Hex", "DT Squorx 15mm", "Inverted", "Sapim Alu 12mm", "Sapim Alu 14mm", "Sapim Alu 16mm", "Sapim Brass 12mm", "Sapim Brass 14mm", "Sapim Brass 16mm", "Sapim DS 14mm", "Sapim DS 16mm", "Sapim DS 18mm", "Syntace ABS"})
        Me.cmbrightnipple.Location = New System.Drawing.Point(347, 43)
        Me.cmbrightnipple.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbrightnipple.Name = "cmbrightnipple"
        Me.cmbrightnipple.Size = New System.Drawing.Size(161, 24)
        Me.cmbrightnipple.TabIndex = 401
        Me.cmbleftnipple.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbleftnipple.FormattingEnabled = True
        Me.cmbleftnipple.Items.AddRange(New Object() {"AC", "AC reverse", "CN AC144 14mm", "Custom", "DT Alu 12mm", "DT Alu 14mm", "DT Alu 16mm", "DT Brass 12mm", "DT Brass 14mm", "DT Brass 16mm", "DT Prolock Hex", "DT Squorx 15mm", "Inverted", "Sapim Alu 12mm", "Sapim Alu 14mm", "Sapim Alu 16mm", "Sapim Brass 12mm", "Sapim Brass 14mm", "Sapim Brass 16mm", "Sapim DS 14mm", "Sapim DS 16mm", "Sapim DS 18mm", "Syntace ABS"})
        Me.cmbleftnipple.Location = New System.Drawing.Point(172, 43)
        Me.cmbleftnipple.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbleftnipple.Name = "cmbleftnipple"
        Me.cmbleftnipple.Size = New System.Drawing.Size(165, 24)
        Me.cmbleftnipple.TabIndex = 400
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(17, 164)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(181, 16)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Verkürzung Speichenlänge **"
        Me.txtresleftnipplelength.Location = New System.Drawing.Point(235, 160)
        Me.txtresleftnipplelength.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresleftnipplelength.Name = "txtresleftnipplelength"
        Me.txtresleftnipplelength.ReadOnly = True
        Me.txtresleftnipplelength.Size = New System.Drawing.Size(79, 22)
        Me.txtresleftnipplelength.TabIndex = 404
        Me.txtresleftnipplelength.TabStop = False
        Me.txtresrightnipplelength.Location = New System.Drawing.Point(379, 160)
        Me.txtresrightnipplelength.Margin = New System.Windows.Forms.Padding(4)
        Me.txtresrightnipplelength.Name = "txtresrightnipplelength"
        Me.txtresrightnipplelength.ReadOnly = True
        Me.txtresrightnipplelength.Size = New System.Drawing.Size(79, 22)
        Me.txtresrightnipplelength.TabIndex = 405
        Me.txtresrightnipplelength.TabStop = False
        Me.TabPage5.Controls.Add(Me.GroupBoxLength)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Size = New System.Drawing.Size(536, 590)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Längung"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.GroupBoxLength.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBoxLength.Controls.Add(Me.Label77)
        Me.GroupBoxLength.Controls.Add(Me.Label63)
        Me.GroupBoxLength.Controls.Add(Me.Label89)
        Me.GroupBoxLength.Controls.Add(Me.Label98)
        Me.GroupBoxLength.Controls.Add(Me.Label100)
        Me.GroupBoxLength.Controls.Add(Me.Label104)
        Me.GroupBoxLength.Controls.Add(Me.txtrightspokeendlength)
        Me.GroupBoxLength.Controls.Add(Me.txtrightspokeendsquare)
        Me.GroupBoxLength.Controls.Add(Me.txtleftspokeendsquare)
        Me.GroupBoxLength.Controls.Add(Me.txtleftspokeendlength)
        Me.GroupBoxLength.Controls.Add(Me.Label79)
        Me.GroupBoxLength.Controls.Add(Me.Label70)
        Me.GroupBoxLength.Controls.Add(Me.txtleftspokewidth)
        Me.GroupBoxLength.Controls.Add(Me.Label62)
        Me.GroupBoxLength.Controls.Add(Me.chkrightspokethickends)
        Me.GroupBoxLength.Controls.Add(Me.chkleftspokethickends)
        Me.GroupBoxLength.Controls.Add(Me.Label61)
        Me.GroupBoxLength.Controls.Add(Me.txtrightspokearea)
        Me.GroupBoxLength.Controls.Add(Me.Label60)
        Me.GroupBoxLength.Controls.Add(Me.Label59)
        Me.GroupBoxLength.Controls.Add(Me.txtleftspokearea)
        Me.GroupBoxLength.Controls.Add(Me.chkrightspokeblade)
        Me.GroupBoxLength.Controls.Add(Me.chkleftspokeblade)
        Me.GroupBoxLength.Controls.Add(Me.Label56)
        Me.GroupBoxLength.Controls.Add(Me.Label43)
        Me.GroupBoxLength.Controls.Add(Me.Label55)
        Me.GroupBoxLength.Controls.Add(Me.Label54)
        Me.GroupBoxLength.Controls.Add(Me.Label53)
        Me.GroupBoxLength.Controls.Add(Me.Label52)
        Me.GroupBoxLength.Controls.Add(Me.Label51)
        Me.GroupBoxLength.Controls.Add(Me.Label50)
        Me.GroupBoxLength.Controls.Add(Me.Label49)
        Me.GroupBoxLength.Controls.Add(Me.Label48)
        Me.GroupBoxLength.Controls.Add(Me.Label47)
        Me.GroupBoxLength.Controls.Add(Me.Label46)
        Me.GroupBoxLength.Controls.Add(Me.Label45)
        Me.GroupBoxLength.Controls.Add(Me.Label44)
        Me.GroupBoxLength.Controls.Add(Me.txtrightspokethick)
        Me.GroupBoxLength.Controls.Add(Me.txtleftspokethick)
        Me.GroupBoxLength.Controls.Add(Me.txtrightspokewidth)
        Me.GroupBoxLength.Controls.Add(Me.Label42)
        Me.GroupBoxLength.Controls.Add(Me.txtrightspokeemod)
        Me.GroupBoxLength.Controls.Add(Me.txtrightspokeheadlength)
        Me.GroupBoxLength.Controls.Add(Me.txtrightspokeheadsquare)
        Me.GroupBoxLength.Controls.Add(Me.txtleftspokeheadsquare)
        Me.GroupBoxLength.Controls.Add(Me.txtrightspokemidsquare)
        Me.GroupBoxLength.Controls.Add(Me.txtleftspokemidsquare)
        Me.GroupBoxLength.Controls.Add(Me.Label41)
        Me.GroupBoxLength.Controls.Add(Me.Label40)
        Me.GroupBoxLength.Controls.Add(Me.txtleftspokeheadlength)
        Me.GroupBoxLength.Controls.Add(Me.Label39)
        Me.GroupBoxLength.Controls.Add(Me.txtleftspokeemod)
        Me.GroupBoxLength.Controls.Add(Me.lblemod)
        Me.GroupBoxLength.Location = New System.Drawing.Point(8, 7)
        Me.GroupBoxLength.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxLength.Name = "GroupBoxLength"
        Me.GroupBoxLength.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxLength.Size = New System.Drawing.Size(517, 572)
        Me.GroupBoxLength.TabIndex = 145
        Me.GroupBoxLength.TabStop = False
        Me.GroupBoxLength.Text = "Parameter für Speichenlängung"
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(376, 20)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(68, 20)
        Me.Label77.TabIndex = 149
        Me.Label77.Text = "Rechts"
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(233, 20)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(54, 20)
        Me.Label63.TabIndex = 148
        Me.Label63.Text = "Links"
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(464, 175)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(29, 16)
        Me.Label89.TabIndex = 145
        Me.Label89.Text = "mm"
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(321, 175)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(29, 16)
        Me.Label98.TabIndex = 144
        Me.Label98.Text = "mm"
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(463, 150)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(29, 16)
        Me.Label100.TabIndex = 143
        Me.Label100.Text = "mm"
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(321, 150)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(29, 16)
        Me.Label104.TabIndex = 142
        Me.Label104.Text = "mm"
        Me.txtrightspokeendlength.Location = New System.Drawing.Point(376, 146)
        Me.txtrightspokeendlength.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokeendlength.Name = "txtrightspokeendlength"
        Me.txtrightspokeendlength.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokeendlength.TabIndex = 509
        Me.txtrightspokeendsquare.Location = New System.Drawing.Point(376, 175)
        Me.txtrightspokeendsquare.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokeendsquare.Name = "txtrightspokeendsquare"
        Me.txtrightspokeendsquare.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokeendsquare.TabIndex = 511
        Me.txtleftspokeendsquare.Location = New System.Drawing.Point(232, 175)
        Me.txtleftspokeendsquare.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokeendsquare.Name = "txtleftspokeendsquare"
        Me.txtleftspokeendsquare.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokeendsquare.TabIndex = 510
        Me.txtleftspokeendlength.Location = New System.Drawing.Point(232, 146)
        Me.txtleftspokeendlength.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokeendlength.Name = "txtleftspokeendlength"
        Me.txtleftspokeendlength.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokeendlength.TabIndex = 508
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(15, 150)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(177, 16)
        Me.Label79.TabIndex = 137
        Me.Label79.Text = "Länge verdickter unterer Teil"
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(15, 175)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(170, 16)
        Me.Label70.TabIndex = 136
        Me.Label70.Text = "Durchmesser unterer Teil Ø"
        Me.txtleftspokewidth.Location = New System.Drawing.Point(232, 242)
        Me.txtleftspokewidth.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokewidth.Name = "txtleftspokewidth"
        Me.txtleftspokewidth.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokewidth.TabIndex = 514
        Me.txtleftspokewidth.Visible = False
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(15, 74)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(106, 16)
        Me.Label62.TabIndex = 134
        Me.Label62.Text = "Verdickte Enden"
        Me.chkrightspokethickends.AutoSize = True
        Me.chkrightspokethickends.Checked = True
        Me.chkrightspokethickends.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkrightspokethickends.Location = New System.Drawing.Point(376, 73)
        Me.chkrightspokethickends.Margin = New System.Windows.Forms.Padding(4)
        Me.chkrightspokethickends.Name = "chkrightspokethickends"
        Me.chkrightspokethickends.Size = New System.Drawing.Size(69, 20)
        Me.chkrightspokethickends.TabIndex = 503
        Me.chkrightspokethickends.Text = "ja/nein"
        Me.chkrightspokethickends.UseVisualStyleBackColor = True
        Me.chkleftspokethickends.AutoSize = True
        Me.chkleftspokethickends.Checked = True
        Me.chkleftspokethickends.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkleftspokethickends.Location = New System.Drawing.Point(232, 73)
        Me.chkleftspokethickends.Margin = New System.Windows.Forms.Padding(4)
        Me.chkleftspokethickends.Name = "chkleftspokethickends"
        Me.chkleftspokethickends.Size = New System.Drawing.Size(69, 20)
        Me.chkleftspokethickends.TabIndex = 502
        Me.chkleftspokethickends.Text = "ja/nein"
        Me.chkleftspokethickends.UseVisualStyleBackColor = True
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(464, 336)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(33, 16)
        Me.Label61.TabIndex = 131
        Me.Label61.Text = "mm²"
        Me.txtrightspokearea.Location = New System.Drawing.Point(376, 332)
        Me.txtrightspokearea.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokearea.Name = "txtrightspokearea"
        Me.txtrightspokearea.ReadOnly = True
        Me.txtrightspokearea.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokearea.TabIndex = 520
        Me.txtrightspokearea.TabStop = False
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(319, 336)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(33, 16)
        Me.Label60.TabIndex = 129
        Me.Label60.Text = "mm²"
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(15, 336)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(167, 16)
        Me.Label59.TabIndex = 128
        Me.Label59.Text = "Querschnittsfläche Mittelteil"
        Me.txtleftspokearea.Location = New System.Drawing.Point(232, 332)
        Me.txtleftspokearea.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokearea.Name = "txtleftspokearea"
        Me.txtleftspokearea.ReadOnly = True
        Me.txtleftspokearea.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokearea.TabIndex = 520
        Me.txtleftspokearea.TabStop = False
        Me.chkrightspokeblade.AutoSize = True
        Me.chkrightspokeblade.Location = New System.Drawing.Point(376, 214)
        Me.chkrightspokeblade.Margin = New System.Windows.Forms.Padding(4)
        Me.chkrightspokeblade.Name = "chkrightspokeblade"
        Me.chkrightspokeblade.Size = New System.Drawing.Size(69, 20)
        Me.chkrightspokeblade.TabIndex = 513
        Me.chkrightspokeblade.Text = "ja/nein"
        Me.chkrightspokeblade.UseVisualStyleBackColor = True
        Me.chkleftspokeblade.AutoSize = True
        Me.chkleftspokeblade.Location = New System.Drawing.Point(232, 214)
        Me.chkleftspokeblade.Margin = New System.Windows.Forms.Padding(4)
        Me.chkleftspokeblade.Name = "chkleftspokeblade"
        Me.chkleftspokeblade.Size = New System.Drawing.Size(69, 20)
        Me.chkleftspokeblade.TabIndex = 512
        Me.chkleftspokeblade.Text = "ja/nein"
        Me.chkleftspokeblade.UseVisualStyleBackColor = True
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(15, 215)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(107, 16)
        Me.Label56.TabIndex = 124
        Me.Label56.Text = "Messerspeichen"
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(459, 50)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(47, 16)
        Me.Label43.TabIndex = 107
        Me.Label43.Text = "N/mm²"
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(465, 122)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 16)
        Me.Label55.TabIndex = 123
        Me.Label55.Text = "mm"
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(464, 310)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 16)
        Me.Label54.TabIndex = 122
        Me.Label54.Text = "mm"
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(323, 122)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(29, 16)
        Me.Label53.TabIndex = 121
        Me.Label53.Text = "mm"
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(323, 310)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 16)
        Me.Label52.TabIndex = 120
        Me.Label52.Text = "mm"
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(463, 279)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(29, 16)
        Me.Label51.TabIndex = 119
        Me.Label51.Text = "mm"
        Me.Label51.Visible = False
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(320, 279)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 16)
        Me.Label50.TabIndex = 118
        Me.Label50.Text = "mm"
        Me.Label50.Visible = False
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(463, 246)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 16)
        Me.Label49.TabIndex = 117
        Me.Label49.Text = "mm"
        Me.Label49.Visible = False
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(320, 246)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 16)
        Me.Label48.TabIndex = 116
        Me.Label48.Text = "mm"
        Me.Label48.Visible = False
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(464, 97)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(29, 16)
        Me.Label47.TabIndex = 115
        Me.Label47.Text = "mm"
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(323, 97)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(29, 16)
        Me.Label46.TabIndex = 114
        Me.Label46.Text = "mm"
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(15, 278)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(93, 16)
        Me.Label45.TabIndex = 113
        Me.Label45.Text = "Dicke Mittelteil"
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(15, 246)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(93, 16)
        Me.Label44.TabIndex = 112
        Me.Label44.Text = "Breite Mittelteil"
        Me.txtrightspokethick.Location = New System.Drawing.Point(376, 276)
        Me.txtrightspokethick.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokethick.Name = "txtrightspokethick"
        Me.txtrightspokethick.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokethick.TabIndex = 517
        Me.txtrightspokethick.Visible = False
        Me.txtleftspokethick.Location = New System.Drawing.Point(232, 274)
        Me.txtleftspokethick.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokethick.Name = "txtleftspokethick"
        Me.txtleftspokethick.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokethick.TabIndex = 516
        Me.txtleftspokethick.Visible = False
        Me.txtrightspokewidth.Location = New System.Drawing.Point(376, 242)
        Me.txtrightspokewidth.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokewidth.Name = "txtrightspokewidth"
        Me.txtrightspokewidth.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokewidth.TabIndex = 515
        Me.txtrightspokewidth.Visible = False
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(319, 50)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(47, 16)
        Me.Label42.TabIndex = 106
        Me.Label42.Text = "N/mm²"
        Me.txtrightspokeemod.Location = New System.Drawing.Point(376, 46)
        Me.txtrightspokeemod.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokeemod.Name = "txtrightspokeemod"
        Me.txtrightspokeemod.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokeemod.TabIndex = 501
        Me.txtrightspokeheadlength.Location = New System.Drawing.Point(376, 94)
        Me.txtrightspokeheadlength.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokeheadlength.Name = "txtrightspokeheadlength"
        Me.txtrightspokeheadlength.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokeheadlength.TabIndex = 505
        Me.txtrightspokeheadsquare.Location = New System.Drawing.Point(376, 122)
        Me.txtrightspokeheadsquare.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokeheadsquare.Name = "txtrightspokeheadsquare"
        Me.txtrightspokeheadsquare.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokeheadsquare.TabIndex = 507
        Me.txtleftspokeheadsquare.Location = New System.Drawing.Point(232, 122)
        Me.txtleftspokeheadsquare.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokeheadsquare.Name = "txtleftspokeheadsquare"
        Me.txtleftspokeheadsquare.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokeheadsquare.TabIndex = 506
        Me.txtrightspokemidsquare.Location = New System.Drawing.Point(376, 306)
        Me.txtrightspokemidsquare.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokemidsquare.Name = "txtrightspokemidsquare"
        Me.txtrightspokemidsquare.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspokemidsquare.TabIndex = 519
        Me.txtleftspokemidsquare.Location = New System.Drawing.Point(232, 306)
        Me.txtleftspokemidsquare.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokemidsquare.Name = "txtleftspokemidsquare"
        Me.txtleftspokemidsquare.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokemidsquare.TabIndex = 518
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(15, 122)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(147, 16)
        Me.Label41.TabIndex = 99
        Me.Label41.Text = "Durchmesser Kopfteil Ø"
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(15, 310)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(151, 16)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = "Durchmesser Mittelteil Ø"
        Me.txtleftspokeheadlength.Location = New System.Drawing.Point(232, 94)
        Me.txtleftspokeheadlength.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokeheadlength.Name = "txtleftspokeheadlength"
        Me.txtleftspokeheadlength.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokeheadlength.TabIndex = 504
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(15, 97)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(157, 16)
        Me.Label39.TabIndex = 96
        Me.Label39.Text = "Länge verdicktes Kopfteil"
        Me.txtleftspokeemod.Location = New System.Drawing.Point(232, 46)
        Me.txtleftspokeemod.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokeemod.Name = "txtleftspokeemod"
        Me.txtleftspokeemod.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokeemod.TabIndex = 500
        Me.lblemod.AutoSize = True
        Me.lblemod.Location = New System.Drawing.Point(15, 50)
        Me.lblemod.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblemod.Name = "lblemod"
        Me.lblemod.Size = New System.Drawing.Size(110, 16)
        Me.lblemod.TabIndex = 74
        Me.lblemod.Text = "E-Modul Speiche"
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Controls.Add(Me.GroupBox6)
        Me.TabPage6.Controls.Add(Me.GroupBox5)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Size = New System.Drawing.Size(536, 590)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Berechnung"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.GroupBox10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox10.Controls.Add(Me.cmbtirewidth)
        Me.GroupBox10.Controls.Add(Me.Label141)
        Me.GroupBox10.Controls.Add(Me.chktubeless)
        Me.GroupBox10.Controls.Add(Me.Label133)
        Me.GroupBox10.Controls.Add(Me.Label134)
        Me.GroupBox10.Controls.Add(Me.txtrightspoketensionwtire)
        Me.GroupBox10.Controls.Add(Me.txtleftspoketensionwtire)
        Me.GroupBox10.Controls.Add(Me.lbltensionwtire)
        Me.GroupBox10.Controls.Add(Me.Label132)
        Me.GroupBox10.Controls.Add(Me.Label94)
        Me.GroupBox10.Controls.Add(Me.txtrightspoketensionwotire)
        Me.GroupBox10.Controls.Add(Me.txtleftspoketensionwotire)
        Me.GroupBox10.Controls.Add(Me.lbltensionwotire)
        Me.GroupBox10.Controls.Add(Me.numairpressure)
        Me.GroupBox10.Controls.Add(Me.Label112)
        Me.GroupBox10.Controls.Add(Me.Label111)
        Me.GroupBox10.Controls.Add(Me.Label110)
        Me.GroupBox10.Controls.Add(Me.txtrightairreduce)
        Me.GroupBox10.Controls.Add(Me.txtleftairreduce)
        Me.GroupBox10.Controls.Add(Me.chktirepress)
        Me.GroupBox10.Controls.Add(Me.lbltirepress)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 122)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(516, 119)
        Me.GroupBox10.TabIndex = 162
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Korrekturfaktor"
        Me.cmbtirewidth.FormattingEnabled = True
        Me.cmbtirewidth.Items.AddRange(New Object() {"23", "40", "60"})
        Me.cmbtirewidth.Location = New System.Drawing.Point(190, 39)
        Me.cmbtirewidth.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbtirewidth.Name = "cmbtirewidth"
        Me.cmbtirewidth.Size = New System.Drawing.Size(57, 24)
        Me.cmbtirewidth.TabIndex = 304
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(102, 42)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(80, 16)
        Me.Label141.TabIndex = 224
        Me.Label141.Text = "Reifenbreite"
        Me.chktubeless.AutoSize = True
        Me.chktubeless.Location = New System.Drawing.Point(8, 41)
        Me.chktubeless.Margin = New System.Windows.Forms.Padding(4)
        Me.chktubeless.Name = "chktubeless"
        Me.chktubeless.Size = New System.Drawing.Size(86, 20)
        Me.chktubeless.TabIndex = 223
        Me.chktubeless.TabStop = False
        Me.chktubeless.Text = "Tubeless"
        Me.chktubeless.UseVisualStyleBackColor = True
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(468, 91)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(17, 16)
        Me.Label133.TabIndex = 222
        Me.Label133.Text = "N"
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(343, 91)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(17, 16)
        Me.Label134.TabIndex = 221
        Me.Label134.Text = "N"
        Me.txtrightspoketensionwtire.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightspoketensionwtire.Location = New System.Drawing.Point(381, 87)
        Me.txtrightspoketensionwtire.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspoketensionwtire.Name = "txtrightspoketensionwtire"
        Me.txtrightspoketensionwtire.ReadOnly = True
        Me.txtrightspoketensionwtire.Size = New System.Drawing.Size(79, 22)
        Me.txtrightspoketensionwtire.TabIndex = 220
        Me.txtrightspoketensionwtire.TabStop = False
        Me.txtleftspoketensionwtire.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftspoketensionwtire.Location = New System.Drawing.Point(255, 87)
        Me.txtleftspoketensionwtire.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspoketensionwtire.Name = "txtleftspoketensionwtire"
        Me.txtleftspoketensionwtire.ReadOnly = True
        Me.txtleftspoketensionwtire.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspoketensionwtire.TabIndex = 219
        Me.txtleftspoketensionwtire.TabStop = False
        Me.lbltensionwtire.AutoSize = True
        Me.lbltensionwtire.Location = New System.Drawing.Point(9, 91)
        Me.lbltensionwtire.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltensionwtire.Name = "lbltensionwtire"
        Me.lbltensionwtire.Size = New System.Drawing.Size(182, 16)
        Me.lbltensionwtire.TabIndex = 218
        Me.lbltensionwtire.Text = "Vorspannung mit Reifendruck"
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(468, 68)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(17, 16)
        Me.Label132.TabIndex = 217
        Me.Label132.Text = "N"
        Me.Label94.AutoSize = True
    End Sub


End Class
