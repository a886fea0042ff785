Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        'txtrightspokeweight2
        Me.txtrightspokeweight2.Size = New System.Drawing.Size(81, 22)
        Me.txtrightspokeweight2.TabIndex = 191
        Me.txtrightspokeweight2.TabStop = False
        'txtleftspokeweight2
        Me.txtleftspokeweight2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftspokeweight2.Location = New System.Drawing.Point(218, 97)
        Me.txtleftspokeweight2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokeweight2.Name = "txtleftspokeweight2"
        Me.txtleftspokeweight2.ReadOnly = True
        Me.txtleftspokeweight2.Size = New System.Drawing.Size(79, 22)
        Me.txtleftspokeweight2.TabIndex = 190
        Me.txtleftspokeweight2.TabStop = False
        'Label155
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(8, 157)
        Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(177, 16)
        Me.Label155.TabIndex = 189
        Me.Label155.Text = "Freiliegende Speichenlänge"
        'Label154
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(452, 157)
        Me.Label154.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(29, 16)
        Me.Label154.TabIndex = 188
        Me.Label154.Text = "mm"
        'Label153
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(314, 157)
        Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(29, 16)
        Me.Label153.TabIndex = 187
        Me.Label153.Text = "mm"
        'txtrightspokefreelength
        Me.txtrightspokefreelength.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightspokefreelength.Location = New System.Drawing.Point(360, 154)
        Me.txtrightspokefreelength.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightspokefreelength.Name = "txtrightspokefreelength"
        Me.txtrightspokefreelength.ReadOnly = True
        Me.txtrightspokefreelength.Size = New System.Drawing.Size(81, 22)
        Me.txtrightspokefreelength.TabIndex = 186
        Me.txtrightspokefreelength.TabStop = False
        'txtleftspokefreelength
        Me.txtleftspokefreelength.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftspokefreelength.Location = New System.Drawing.Point(218, 154)
        Me.txtleftspokefreelength.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftspokefreelength.Name = "txtleftspokefreelength"
        Me.txtleftspokefreelength.ReadOnly = True
        Me.txtleftspokefreelength.Size = New System.Drawing.Size(80, 22)
        Me.txtleftspokefreelength.TabIndex = 185
        Me.txtleftspokefreelength.TabStop = False
        'Label152
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(449, 241)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(20, 16)
        Me.Label152.TabIndex = 184
        Me.Label152.Text = "hz"
        'Label151
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(311, 242)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(20, 16)
        Me.Label151.TabIndex = 183
        Me.Label151.Text = "hz"
        'Label150
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(5, 240)
        Me.Label150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(192, 16)
        Me.Label150.TabIndex = 182
        Me.Label150.Text = "Click to Play Sound (350-770hz)"
        'cmdplay2
        Me.cmdplay2.Location = New System.Drawing.Point(361, 235)
        Me.cmdplay2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdplay2.Name = "cmdplay2"
        Me.cmdplay2.Size = New System.Drawing.Size(80, 26)
        Me.cmdplay2.TabIndex = 181
        Me.cmdplay2.TabStop = False
        Me.cmdplay2.Text = "---"
        Me.cmdplay2.UseVisualStyleBackColor = True
        'cmdplay1
        Me.cmdplay1.Location = New System.Drawing.Point(217, 235)
        Me.cmdplay1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdplay1.Name = "cmdplay1"
        Me.cmdplay1.Size = New System.Drawing.Size(81, 27)
        Me.cmdplay1.TabIndex = 180
        Me.cmdplay1.TabStop = False
        Me.cmdplay1.Text = "---"
        Me.cmdplay1.UseVisualStyleBackColor = True
        'Label146
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(452, 130)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(23, 16)
        Me.Label146.TabIndex = 179
        Me.Label146.Text = "Kg"
        'Label145
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(314, 130)
        Me.Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(23, 16)
        Me.Label145.TabIndex = 178
        Me.Label145.Text = "Kg"
        'txtrightpitchkg
        Me.txtrightpitchkg.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightpitchkg.Location = New System.Drawing.Point(360, 128)
        Me.txtrightpitchkg.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightpitchkg.Name = "txtrightpitchkg"
        Me.txtrightpitchkg.ReadOnly = True
        Me.txtrightpitchkg.Size = New System.Drawing.Size(81, 22)
        Me.txtrightpitchkg.TabIndex = 177
        Me.txtrightpitchkg.TabStop = False
        'txtleftpitchkg
        Me.txtleftpitchkg.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftpitchkg.Location = New System.Drawing.Point(217, 127)
        Me.txtleftpitchkg.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftpitchkg.Name = "txtleftpitchkg"
        Me.txtleftpitchkg.ReadOnly = True
        Me.txtleftpitchkg.Size = New System.Drawing.Size(80, 22)
        Me.txtleftpitchkg.TabIndex = 176
        Me.txtleftpitchkg.TabStop = False
        'Label144
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(8, 130)
        Me.Label144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(123, 16)
        Me.Label144.TabIndex = 175
        Me.Label144.Text = "Speichenspannung"
        'Label142
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(5, 184)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(61, 16)
        Me.Label142.TabIndex = 169
        Me.Label142.Text = "Tonhöhe"
        'Label137
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(357, 36)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(68, 20)
        Me.Label137.TabIndex = 164
        Me.Label137.Text = "Rechts"
        'Label136
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(220, 38)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(54, 20)
        Me.Label136.TabIndex = 163
        Me.Label136.Text = "Links"
        'Label135
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(449, 184)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(20, 16)
        Me.Label135.TabIndex = 162
        Me.Label135.Text = "hz"
        'txtrightpitch
        Me.txtrightpitch.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrightpitch.Location = New System.Drawing.Point(361, 181)
        Me.txtrightpitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrightpitch.Name = "txtrightpitch"
        Me.txtrightpitch.ReadOnly = True
        Me.txtrightpitch.Size = New System.Drawing.Size(79, 22)
        Me.txtrightpitch.TabIndex = 161
        Me.txtrightpitch.TabStop = False
        'Label139
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(311, 181)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(20, 16)
        Me.Label139.TabIndex = 158
        Me.Label139.Text = "hz"
        'txtleftpitch
        Me.txtleftpitch.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtleftpitch.Location = New System.Drawing.Point(219, 181)
        Me.txtleftpitch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtleftpitch.Name = "txtleftpitch"
        Me.txtleftpitch.ReadOnly = True
        Me.txtleftpitch.Size = New System.Drawing.Size(79, 22)
        Me.txtleftpitch.TabIndex = 92
        Me.txtleftpitch.TabStop = False
        'lbltensio
        Me.lbltensio.Location = New System.Drawing.Point(477, 0)
        Me.lbltensio.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltensio.Name = "lbltensio"
        Me.lbltensio.Size = New System.Drawing.Size(43, 16)
        Me.lbltensio.TabIndex = 160
        Me.lbltensio.Text = "Help"
        'Label140
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(13, 20)
        Me.Label140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(0, 16)
        Me.Label140.TabIndex = 159
        'LinkLabel1
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(116, 684)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(164, 16)
        Me.LinkLabel1.TabIndex = 392
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "by https://spokes.example"
        'cmdreset
        Me.cmdreset.BackColor = System.Drawing.Color.DimGray
        Me.cmdreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdreset.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdreset.Location = New System.Drawing.Point(55, 652)
        Me.cmdreset.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.cmdreset.Name = "cmdreset"
        Me.cmdreset.Size = New System.Drawing.Size(65, 28)
        Me.cmdreset.TabIndex = 163
        Me.cmdreset.TabStop = False
        Me.cmdreset.Text = "Reset"
        Me.cmdreset.UseVisualStyleBackColor = False
        Me.cmdcalc.AutoSize = True
        Me.cmdcalc.BackColor = System.Drawing.Color.DimGray
        Me.cmdcalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcalc.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdcalc.Location = New System.Drawing.Point(-1, 652)
        Me.cmdcalc.Margin = New System.Windows.Forms.Padding(4, 4, 0, 4)
        Me.cmdcalc.Name = "cmdcalc"
        Me.cmdcalc.Size = New System.Drawing.Size(56, 28)
        Me.cmdcalc.TabIndex = 162
        Me.cmdcalc.TabStop = False
        Me.cmdcalc.Text = "Calc"
        Me.cmdcalc.UseVisualStyleBackColor = False
        'cmdsave
        Me.cmdsave.AutoSize = True
        Me.cmdsave.BackColor = System.Drawing.Color.DimGray
        Me.cmdsave.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsave.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdsave.Location = New System.Drawing.Point(185, 652)
        Me.cmdsave.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(65, 28)
        Me.cmdsave.TabIndex = 171
        Me.cmdsave.TabStop = False
        Me.cmdsave.Text = "Save"
        Me.cmdsave.UseVisualStyleBackColor = False
        'cmdload
        Me.cmdload.BackColor = System.Drawing.Color.DimGray
        Me.cmdload.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdload.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdload.Location = New System.Drawing.Point(120, 652)
        Me.cmdload.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.cmdload.Name = "cmdload"
        Me.cmdload.Size = New System.Drawing.Size(65, 28)
        Me.cmdload.TabIndex = 172
        Me.cmdload.TabStop = False
        Me.cmdload.Text = "Load"
        Me.cmdload.UseVisualStyleBackColor = False
        'Label148
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Image = My.Resources.Resources.payal
        Me.Label148.Location = New System.Drawing.Point(320, 656)
        Me.Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(224, 53)
        Me.Label148.TabIndex = 180
        'StatusBar1
        Me.StatusBar1.Location = New System.Drawing.Point(0, 709)
        Me.StatusBar1.Margin = New System.Windows.Forms.Padding(4)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(549, 27)
        Me.StatusBar1.TabIndex = 181
        'Me
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(549, 736)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.cmdload)
        Me.Controls.Add(Me.cmdsave)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.cmdreset)
        Me.Controls.Add(Me.cmdcalc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Spokomat Professional"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpestimateerd.ResumeLayout(False)
        Me.grpestimateerd.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.numrightoffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numleftoffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.numflangewidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numrightflangeext, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numleftflangeext, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.numrightnippleshims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numleftnippleshims, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBoxLength.ResumeLayout(False)
        Me.GroupBoxLength.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.numairpressure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
