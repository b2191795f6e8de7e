Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        Me.Realtime.ForeColor = System.Drawing.Color.White
        Me.Realtime.Location = New System.Drawing.Point(593, 6)
        Me.Realtime.Name = "Realtime"
        Me.Realtime.Size = New System.Drawing.Size(275, 404)
        Me.Realtime.TabIndex = 213
        Me.Realtime.TabStop = False
        Me.Realtime.Text = "Realtime"
        Me.Realtime.Visible = False
        '
        'allowtabbing
        '
        Me.allowtabbing.AutoSize = True
        Me.allowtabbing.BackColor = System.Drawing.Color.Transparent
        Me.allowtabbing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allowtabbing.Location = New System.Drawing.Point(135, 369)
        Me.allowtabbing.Name = "allowtabbing"
        Me.allowtabbing.Size = New System.Drawing.Size(89, 17)
        Me.allowtabbing.TabIndex = 218
        Me.allowtabbing.Text = "Allow tabbing"
        Me.allowtabbing.UseVisualStyleBackColor = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label124.Location = New System.Drawing.Point(18, 154)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(121, 13)
        Me.Label124.TabIndex = 217
        Me.Label124.Text = "Feeder Pulses on pause"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label122.Location = New System.Drawing.Point(18, 134)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(119, 13)
        Me.Label122.TabIndex = 216
        Me.Label122.Text = "Feeder Pulses per Pitch"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(28, 317)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 13)
        Me.Label6.TabIndex = 214
        Me.Label6.Text = "Temp ADPOS Calc"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(14, 105)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(121, 13)
        Me.Label121.TabIndex = 215
        Me.Label121.Text = "Feeder Pulses per Layer"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(34, 79)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(101, 13)
        Me.Label120.TabIndex = 214
        Me.Label120.Text = "Total Bobbin Pulses"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(47, 52)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(74, 13)
        Me.Label113.TabIndex = 213
        Me.Label113.Text = "Bobbin Pulses"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(16, 198)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(236, 106)
        Me.RichTextBox1.TabIndex = 212
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        '
        'tempADFPOS
        '
        Me.tempADFPOS.Location = New System.Drawing.Point(132, 310)
        Me.tempADFPOS.Name = "tempADFPOS"
        Me.tempADFPOS.Size = New System.Drawing.Size(120, 20)
        Me.tempADFPOS.TabIndex = 208
        Me.tempADFPOS.TabStop = False
        Me.tempADFPOS.Text = "0"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(143, 19)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(109, 20)
        Me.TextBox10.TabIndex = 198
        Me.TextBox10.TabStop = False
        '
        'feedertrue
        '
        Me.feedertrue.AutoSize = True
        Me.feedertrue.Location = New System.Drawing.Point(23, 177)
        Me.feedertrue.Name = "feedertrue"
        Me.feedertrue.Size = New System.Drawing.Size(154, 17)
        Me.feedertrue.TabIndex = 210
        Me.feedertrue.TabStop = False
        Me.feedertrue.Text = "Use Feeder True feedback"
        Me.feedertrue.UseVisualStyleBackColor = True
        '
        'pauseypulse
        '
        Me.pauseypulse.Location = New System.Drawing.Point(143, 151)
        Me.pauseypulse.Name = "pauseypulse"
        Me.pauseypulse.Size = New System.Drawing.Size(109, 20)
        Me.pauseypulse.TabIndex = 206
        Me.pauseypulse.TabStop = False
        Me.pauseypulse.Text = "0"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(143, 45)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(109, 20)
        Me.TextBox12.TabIndex = 199
        Me.TextBox12.TabStop = False
        '
        'Ytotalpulses
        '
        Me.Ytotalpulses.Location = New System.Drawing.Point(143, 72)
        Me.Ytotalpulses.Name = "Ytotalpulses"
        Me.Ytotalpulses.Size = New System.Drawing.Size(109, 20)
        Me.Ytotalpulses.TabIndex = 205
        Me.Ytotalpulses.TabStop = False
        Me.Ytotalpulses.Text = "0"
        '
        'pitchcalcit
        '
        Me.pitchcalcit.Location = New System.Drawing.Point(143, 125)
        Me.pitchcalcit.Name = "pitchcalcit"
        Me.pitchcalcit.Size = New System.Drawing.Size(109, 20)
        Me.pitchcalcit.TabIndex = 209
        Me.pitchcalcit.TabStop = False
        '
        'temptext
        '
        Me.temptext.Location = New System.Drawing.Point(132, 339)
        Me.temptext.Name = "temptext"
        Me.temptext.Size = New System.Drawing.Size(120, 20)
        Me.temptext.TabIndex = 182
        Me.temptext.TabStop = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(47, 26)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(77, 13)
        Me.Label102.TabIndex = 200
        Me.Label102.Text = "Feeder  Pulses"
        '
        'Pulselay
        '
        Me.Pulselay.Location = New System.Drawing.Point(143, 98)
        Me.Pulselay.Name = "Pulselay"
        Me.Pulselay.Size = New System.Drawing.Size(109, 20)
        Me.Pulselay.TabIndex = 203
        Me.Pulselay.TabStop = False
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(14, 369)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox8.TabIndex = 104
        Me.CheckBox8.Text = "Use Hardware Buffer"
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(66, 347)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 166
        Me.Label7.Text = "Temp Calc"
        '
        'controlpos
        '
        Me.controlpos.BackColor = System.Drawing.Color.PeachPuff
        Me.controlpos.Controls.Add(Me.Label161)
        Me.controlpos.Controls.Add(Me.Label158)
        Me.controlpos.Controls.Add(Me.PickuplenINY)
        Me.controlpos.Controls.Add(Me.Label159)
        Me.controlpos.Controls.Add(Me.PickuplenINX)
        Me.controlpos.Controls.Add(Me.Label160)
        Me.controlpos.Controls.Add(Me.Label155)
        Me.controlpos.Controls.Add(Me.pickupwidrthINY)
        Me.controlpos.Controls.Add(Me.Label156)
        Me.controlpos.Controls.Add(Me.pickupwidrthINX)
        Me.controlpos.Controls.Add(Me.Label157)
        Me.controlpos.Controls.Add(Me.Label146)
        Me.controlpos.Controls.Add(Me.PickupWireSizeIBY)
        Me.controlpos.Controls.Add(Me.Label147)
        Me.controlpos.Controls.Add(Me.PickupWireSizeIBX)
        Me.controlpos.Controls.Add(Me.Label148)
        Me.controlpos.Controls.Add(Me.Label149)
        Me.controlpos.Controls.Add(Me.PickupTotalWindingsIBY)
        Me.controlpos.Controls.Add(Me.Label150)
        Me.controlpos.Controls.Add(Me.PickupTotalWindingsIBX)
        Me.controlpos.Controls.Add(Me.Label151)
        Me.controlpos.Controls.Add(Me.Label152)
        Me.controlpos.Controls.Add(Me.PickupWidthIBBobbinsY)
        Me.controlpos.Controls.Add(Me.Label153)
        Me.controlpos.Controls.Add(Me.PickupWidthIBBobbinsX)
        Me.controlpos.Controls.Add(Me.Label154)
        Me.controlpos.Controls.Add(Me.cordsreset)
        Me.controlpos.Controls.Add(Me.Button63)
        Me.controlpos.Controls.Add(Me.Label143)
        Me.controlpos.Controls.Add(Me.WireSizeIBY)
        Me.controlpos.Controls.Add(Me.Label144)
        Me.controlpos.Controls.Add(Me.WireSizeIBX)
        Me.controlpos.Controls.Add(Me.Label145)
        Me.controlpos.Controls.Add(Me.Label140)
        Me.controlpos.Controls.Add(Me.TotalWindingsIBY)
        Me.controlpos.Controls.Add(Me.Label141)
        Me.controlpos.Controls.Add(Me.TotalWindingsIBX)
        Me.controlpos.Controls.Add(Me.Label142)
        Me.controlpos.Controls.Add(Me.Label139)
        Me.controlpos.Controls.Add(Me.BobbinWidthIBBobbinsY)
        Me.controlpos.Controls.Add(Me.Label138)
        Me.controlpos.Controls.Add(Me.BobbinWidthIBBobbinsX)
        Me.controlpos.Controls.Add(Me.Label56)
        Me.controlpos.Controls.Add(Me.Label25)
        Me.controlpos.Controls.Add(Me.Label8)
        Me.controlpos.ForeColor = System.Drawing.Color.Black
        Me.controlpos.Location = New System.Drawing.Point(588, 6)
        Me.controlpos.Name = "controlpos"
        Me.controlpos.Size = New System.Drawing.Size(291, 455)
        Me.controlpos.TabIndex = 185
        Me.controlpos.TabStop = False
        Me.controlpos.Text = "Control Positions"
        Me.controlpos.Visible = False
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Red
        Me.Label161.Location = New System.Drawing.Point(5, 432)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(134, 13)
        Me.Label161.TabIndex = 44
        Me.Label161.Text = "Click Padlock to close"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(217, 376)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(14, 13)
        Me.Label158.TabIndex = 43
        Me.Label158.Text = "Y"
        '
        'PickuplenINY
        '
        Me.PickuplenINY.BackColor = System.Drawing.Color.PaleGreen
        Me.PickuplenINY.Location = New System.Drawing.Point(204, 395)
        Me.PickuplenINY.Name = "PickuplenINY"
        Me.PickuplenINY.Size = New System.Drawing.Size(47, 20)
        Me.PickuplenINY.TabIndex = 42
        Me.PickuplenINY.Text = "88"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(159, 376)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(14, 13)
        Me.Label159.TabIndex = 41
        Me.Label159.Text = "X"
        '
        'PickuplenINX
        '
        Me.PickuplenINX.BackColor = System.Drawing.Color.PaleGreen
        Me.PickuplenINX.Location = New System.Drawing.Point(146, 395)
        Me.PickuplenINX.Name = "PickuplenINX"
        Me.PickuplenINX.Size = New System.Drawing.Size(47, 20)
        Me.PickuplenINX.TabIndex = 40
        Me.PickuplenINX.Text = "145"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(12, 398)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(124, 13)
        Me.Label160.TabIndex = 39
        Me.Label160.Text = "Pickup Length Input Box"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(217, 334)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(14, 13)
        Me.Label155.TabIndex = 38
        Me.Label155.Text = "Y"
        '
        'pickupwidrthINY
        '
        Me.pickupwidrthINY.BackColor = System.Drawing.Color.PaleGreen
        Me.pickupwidrthINY.Location = New System.Drawing.Point(204, 353)
        Me.pickupwidrthINY.Name = "pickupwidrthINY"
        Me.pickupwidrthINY.Size = New System.Drawing.Size(47, 20)
        Me.pickupwidrthINY.TabIndex = 37
        Me.pickupwidrthINY.Text = "83"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(159, 334)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(14, 13)
        Me.Label156.TabIndex = 36
        Me.Label156.Text = "X"
        '
        'pickupwidrthINX
        '
        Me.pickupwidrthINX.BackColor = System.Drawing.Color.PaleGreen
        Me.pickupwidrthINX.Location = New System.Drawing.Point(146, 353)
        Me.pickupwidrthINX.Name = "pickupwidrthINX"
        Me.pickupwidrthINX.Size = New System.Drawing.Size(47, 20)
        Me.pickupwidrthINX.TabIndex = 35
        Me.pickupwidrthINX.Text = "265"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(18, 356)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(119, 13)
        Me.Label157.TabIndex = 34
        Me.Label157.Text = "Pickup Width Input Box"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(217, 290)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(14, 13)
        Me.Label146.TabIndex = 33
        Me.Label146.Text = "Y"
        '
        'PickupWireSizeIBY
        '
        Me.PickupWireSizeIBY.BackColor = System.Drawing.Color.PaleGreen
        Me.PickupWireSizeIBY.Location = New System.Drawing.Point(204, 309)
        Me.PickupWireSizeIBY.Name = "PickupWireSizeIBY"
        Me.PickupWireSizeIBY.Size = New System.Drawing.Size(47, 20)
        Me.PickupWireSizeIBY.TabIndex = 32
        Me.PickupWireSizeIBY.Text = "181"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(159, 290)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(14, 13)
        Me.Label147.TabIndex = 31
        Me.Label147.Text = "X"
        '
        'PickupWireSizeIBX
        '
        Me.PickupWireSizeIBX.BackColor = System.Drawing.Color.PaleGreen
        Me.PickupWireSizeIBX.Location = New System.Drawing.Point(146, 309)
        Me.PickupWireSizeIBX.Name = "PickupWireSizeIBX"
        Me.PickupWireSizeIBX.Size = New System.Drawing.Size(47, 20)
        Me.PickupWireSizeIBX.TabIndex = 30
        Me.PickupWireSizeIBX.Text = "348"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(37, 312)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(100, 13)
        Me.Label148.TabIndex = 29
        Me.Label148.Text = "Wire Size Input Box"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(217, 246)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(14, 13)
        Me.Label149.TabIndex = 28
        Me.Label149.Text = "Y"
        '
        'PickupTotalWindingsIBY
        '
        Me.PickupTotalWindingsIBY.BackColor = System.Drawing.Color.PaleGreen
        Me.PickupTotalWindingsIBY.Location = New System.Drawing.Point(204, 265)
        Me.PickupTotalWindingsIBY.Name = "PickupTotalWindingsIBY"
        Me.PickupTotalWindingsIBY.Size = New System.Drawing.Size(47, 20)
        Me.PickupTotalWindingsIBY.TabIndex = 27
        Me.PickupTotalWindingsIBY.Text = "117"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(159, 246)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(14, 13)
        Me.Label150.TabIndex = 26
        Me.Label150.Text = "X"
        '
        'PickupTotalWindingsIBX
        '
        Me.PickupTotalWindingsIBX.BackColor = System.Drawing.Color.PaleGreen
        Me.PickupTotalWindingsIBX.Location = New System.Drawing.Point(146, 265)
        Me.PickupTotalWindingsIBX.Name = "PickupTotalWindingsIBX"
        Me.PickupTotalWindingsIBX.Size = New System.Drawing.Size(47, 20)
        Me.PickupTotalWindingsIBX.TabIndex = 25
        Me.PickupTotalWindingsIBX.Text = "348"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(12, 268)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(126, 13)
        Me.Label151.TabIndex = 24
        Me.Label151.Text = "Total Windings Input Box"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(217, 205)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(14, 13)
        Me.Label152.TabIndex = 23
        Me.Label152.Text = "Y"
        '
        'PickupWidthIBBobbinsY
        '
        Me.PickupWidthIBBobbinsY.BackColor = System.Drawing.Color.PaleGreen
        Me.PickupWidthIBBobbinsY.Location = New System.Drawing.Point(204, 224)
        Me.PickupWidthIBBobbinsY.Name = "PickupWidthIBBobbinsY"
        Me.PickupWidthIBBobbinsY.Size = New System.Drawing.Size(47, 20)
        Me.PickupWidthIBBobbinsY.TabIndex = 22
        Me.PickupWidthIBBobbinsY.Text = "62"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(159, 205)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(14, 13)
        Me.Label153.TabIndex = 21
        Me.Label153.Text = "X"
        '
        'PickupWidthIBBobbinsX
        '
        Me.PickupWidthIBBobbinsX.BackColor = System.Drawing.Color.PaleGreen
        Me.PickupWidthIBBobbinsX.Location = New System.Drawing.Point(146, 224)
        Me.PickupWidthIBBobbinsX.Name = "PickupWidthIBBobbinsX"
        Me.PickupWidthIBBobbinsX.Size = New System.Drawing.Size(47, 20)
        Me.PickupWidthIBBobbinsX.TabIndex = 20
        Me.PickupWidthIBBobbinsX.Text = "348"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(19, 227)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(122, 13)
        Me.Label154.TabIndex = 19
        Me.Label154.Text = "Bobbin Height Input Box"
        '
        'cordsreset
        '
        Me.cordsreset.Location = New System.Drawing.Point(153, 425)
        Me.cordsreset.Name = "cordsreset"
        Me.cordsreset.Size = New System.Drawing.Size(58, 23)
        Me.cordsreset.TabIndex = 18
        Me.cordsreset.Text = "Reset"
        Me.cordsreset.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(220, 424)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(58, 23)
        Me.Button63.TabIndex = 17
        Me.Button63.Text = "Apply"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(217, 141)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(14, 13)
        Me.Label143.TabIndex = 16
        Me.Label143.Text = "Y"
        '
        'WireSizeIBY
        '
        Me.WireSizeIBY.BackColor = System.Drawing.Color.PaleGreen
        Me.WireSizeIBY.Location = New System.Drawing.Point(204, 160)
        Me.WireSizeIBY.Name = "WireSizeIBY"
        Me.WireSizeIBY.Size = New System.Drawing.Size(47, 20)
        Me.WireSizeIBY.TabIndex = 15
        Me.WireSizeIBY.Text = "187"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(159, 141)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(14, 13)
        Me.Label144.TabIndex = 14
        Me.Label144.Text = "X"
        '
        'WireSizeIBX
        '
        Me.WireSizeIBX.BackColor = System.Drawing.Color.PaleGreen
        Me.WireSizeIBX.Location = New System.Drawing.Point(146, 160)
        Me.WireSizeIBX.Name = "WireSizeIBX"
        Me.WireSizeIBX.Size = New System.Drawing.Size(47, 20)
        Me.WireSizeIBX.TabIndex = 13
        Me.WireSizeIBX.Text = "207"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(37, 163)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(100, 13)
        Me.Label145.TabIndex = 12
        Me.Label145.Text = "Wire Size Input Box"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(217, 97)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(14, 13)
        Me.Label140.TabIndex = 11
        Me.Label140.Text = "Y"
        '
        'TotalWindingsIBY
        '
        Me.TotalWindingsIBY.BackColor = System.Drawing.Color.PaleGreen
        Me.TotalWindingsIBY.Location = New System.Drawing.Point(204, 116)
        Me.TotalWindingsIBY.Name = "TotalWindingsIBY"
        Me.TotalWindingsIBY.Size = New System.Drawing.Size(47, 20)
        Me.TotalWindingsIBY.TabIndex = 10
        Me.TotalWindingsIBY.Text = "124"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(159, 97)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(14, 13)
        Me.Label141.TabIndex = 9
        Me.Label141.Text = "X"
        '
        'TotalWindingsIBX
        '
        Me.TotalWindingsIBX.BackColor = System.Drawing.Color.PaleGreen
        Me.TotalWindingsIBX.Location = New System.Drawing.Point(146, 116)
        Me.TotalWindingsIBX.Name = "TotalWindingsIBX"
        Me.TotalWindingsIBX.Size = New System.Drawing.Size(47, 20)
        Me.TotalWindingsIBX.TabIndex = 8
        Me.TotalWindingsIBX.Text = "402"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(12, 119)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(126, 13)
        Me.Label142.TabIndex = 7
        Me.Label142.Text = "Total Windings Input Box"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(217, 56)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(14, 13)
        Me.Label139.TabIndex = 6
        Me.Label139.Text = "Y"
        '
        'BobbinWidthIBBobbinsY
        '
        Me.BobbinWidthIBBobbinsY.BackColor = System.Drawing.Color.PaleGreen
        Me.BobbinWidthIBBobbinsY.Location = New System.Drawing.Point(204, 75)
        Me.BobbinWidthIBBobbinsY.Name = "BobbinWidthIBBobbinsY"
        Me.BobbinWidthIBBobbinsY.Size = New System.Drawing.Size(47, 20)
        Me.BobbinWidthIBBobbinsY.TabIndex = 5
        Me.BobbinWidthIBBobbinsY.Text = "20"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(159, 56)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(14, 13)
        Me.Label138.TabIndex = 4
        Me.Label138.Text = "X"
        '
        'BobbinWidthIBBobbinsX
        '
        Me.BobbinWidthIBBobbinsX.BackColor = System.Drawing.Color.PaleGreen
        Me.BobbinWidthIBBobbinsX.Location = New System.Drawing.Point(146, 75)
        Me.BobbinWidthIBBobbinsX.Name = "BobbinWidthIBBobbinsX"
        Me.BobbinWidthIBBobbinsX.Size = New System.Drawing.Size(47, 20)
        Me.BobbinWidthIBBobbinsX.TabIndex = 3
        Me.BobbinWidthIBBobbinsX.Text = "227"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(19, 78)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(119, 13)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "Bobbin Width Input Box"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 34)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 13)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Bobbin Screen"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 186)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Pickup Screen"
        '
        'SaveMixedTPLGroupbox
        '
        Me.SaveMixedTPLGroupbox.BackColor = System.Drawing.Color.White
        Me.SaveMixedTPLGroupbox.Controls.Add(Me.Button37)
        Me.SaveMixedTPLGroupbox.Controls.Add(Me.Label168)
        Me.SaveMixedTPLGroupbox.Controls.Add(Me.CloseMixedTPL)
        Me.SaveMixedTPLGroupbox.Controls.Add(Me.Label167)
        Me.SaveMixedTPLGroupbox.Controls.Add(Me.RemoveMixTPLfromlist)
        Me.SaveMixedTPLGroupbox.Controls.Add(Me.SaveMixTPLtolist)
        Me.SaveMixedTPLGroupbox.Controls.Add(Me.mixtplname)
        Me.SaveMixedTPLGroupbox.Controls.Add(Me.Label166)
        Me.SaveMixedTPLGroupbox.Controls.Add(Me.Label165)
        Me.SaveMixedTPLGroupbox.Controls.Add(Me.TPLCombo)
        Me.SaveMixedTPLGroupbox.Location = New System.Drawing.Point(587, 11)
        Me.SaveMixedTPLGroupbox.Name = "SaveMixedTPLGroupbox"
        Me.SaveMixedTPLGroupbox.Size = New System.Drawing.Size(295, 377)
        Me.SaveMixedTPLGroupbox.TabIndex = 185
        Me.SaveMixedTPLGroupbox.TabStop = False
        Me.SaveMixedTPLGroupbox.Text = "Save To Mixed TPL List"
        Me.SaveMixedTPLGroupbox.Visible = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button37.ForeColor = System.Drawing.Color.Black
        Me.Button37.Location = New System.Drawing.Point(141, 85)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(141, 22)
        Me.Button37.TabIndex = 137
        Me.Button37.TabStop = False
        Me.Button37.Text = "Populate Selected to edit"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Red
        Me.Label168.Location = New System.Drawing.Point(11, 318)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(192, 54)
        Me.Label168.TabIndex = 136
        Me.Label168.Text = "Calculated Total Layers " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "must always be an even " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "integer number."
        '
        'CloseMixedTPL
        '
        Me.CloseMixedTPL.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloseMixedTPL.ForeColor = System.Drawing.Color.Black
        Me.CloseMixedTPL.Location = New System.Drawing.Point(228, 345)
        Me.CloseMixedTPL.Name = "CloseMixedTPL"
        Me.CloseMixedTPL.Size = New System.Drawing.Size(55, 22)
        Me.CloseMixedTPL.TabIndex = 135
        Me.CloseMixedTPL.TabStop = False
        Me.CloseMixedTPL.Text = "Close"
        Me.CloseMixedTPL.UseVisualStyleBackColor = False
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(11, 185)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(270, 130)
        Me.Label167.TabIndex = 134
        Me.Label167.Text = resources.GetString("Label167.Text")
        '
        'RemoveMixTPLfromlist
        '
        Me.RemoveMixTPLfromlist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RemoveMixTPLfromlist.ForeColor = System.Drawing.Color.Black
        Me.RemoveMixTPLfromlist.Location = New System.Drawing.Point(75, 85)
        Me.RemoveMixTPLfromlist.Name = "RemoveMixTPLfromlist"
        Me.RemoveMixTPLfromlist.Size = New System.Drawing.Size(55, 22)
        Me.RemoveMixTPLfromlist.TabIndex = 133
        Me.RemoveMixTPLfromlist.TabStop = False
        Me.RemoveMixTPLfromlist.Text = "Remove"
        Me.RemoveMixTPLfromlist.UseVisualStyleBackColor = False
        '
        'SaveMixTPLtolist
        '
        Me.SaveMixTPLtolist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SaveMixTPLtolist.ForeColor = System.Drawing.Color.Black
        Me.SaveMixTPLtolist.Location = New System.Drawing.Point(14, 85)
        Me.SaveMixTPLtolist.Name = "SaveMixTPLtolist"
        Me.SaveMixTPLtolist.Size = New System.Drawing.Size(55, 22)
        Me.SaveMixTPLtolist.TabIndex = 132
        Me.SaveMixTPLtolist.TabStop = False
        Me.SaveMixTPLtolist.Text = "Save"
        Me.SaveMixTPLtolist.UseVisualStyleBackColor = False
        '
        'mixtplname
        '
        Me.mixtplname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mixtplname.Location = New System.Drawing.Point(14, 151)
        Me.mixtplname.Name = "mixtplname"
        Me.mixtplname.Size = New System.Drawing.Size(147, 26)
        Me.mixtplname.TabIndex = 131
        Me.mixtplname.Text = "MTPL1"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(10, 120)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(248, 20)
        Me.Label166.TabIndex = 130
        Me.Label166.Text = "Please Enter a name for this entry"
        '
        'TPLCombo
        '
        Me.TPLCombo.BackColor = System.Drawing.Color.PeachPuff
        Me.TPLCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TPLCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLCombo.FormattingEnabled = True
        Me.TPLCombo.Location = New System.Drawing.Point(10, 53)
        Me.TPLCombo.Name = "TPLCombo"
        Me.TPLCombo.Size = New System.Drawing.Size(272, 21)
        Me.TPLCombo.TabIndex = 1
        Me.TPLCombo.TabStop = False
        '
        'MixedTPLgroupbox
        '
        Me.MixedTPLgroupbox.BackColor = System.Drawing.Color.White
        Me.MixedTPLgroupbox.Controls.Add(Me.Label172)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLSpeedRPM)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label175)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLpauseeachlayer)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label178)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLrampeachlayer)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label181)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLbobbindirection)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label183)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLfeederdirection)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label185)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLCombinationWinds)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label173)
        Me.MixedTPLgroupbox.Controls.Add(Me.Button66)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLtotallayers)
        Me.MixedTPLgroupbox.Controls.Add(Me.label200)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLwindsperlayer)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label179)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLWinds)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label176)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLPitch)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label174)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLHeight)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label171)
        Me.MixedTPLgroupbox.Controls.Add(Me.Label169)
        Me.MixedTPLgroupbox.Controls.Add(Me.addtomixedtpllist)
        Me.MixedTPLgroupbox.Controls.Add(Me.backtopickups)
        Me.MixedTPLgroupbox.Controls.Add(Me.TPLComboSelect)
        Me.MixedTPLgroupbox.Location = New System.Drawing.Point(6, 11)
        Me.MixedTPLgroupbox.Name = "MixedTPLgroupbox"
        Me.MixedTPLgroupbox.Size = New System.Drawing.Size(565, 243)
        Me.MixedTPLgroupbox.TabIndex = 214
        Me.MixedTPLgroupbox.TabStop = False
        Me.MixedTPLgroupbox.Text = "Mixed TPL Mode"
        Me.MixedTPLgroupbox.Visible = False
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(396, 101)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(163, 48)
        Me.Label172.TabIndex = 162
        Me.Label172.Text = "If manually editing the list" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then Click Recalculate List" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to refresh Total Windings"
        '
        'TPLSpeedRPM
        '
        Me.TPLSpeedRPM.AutoSize = True
        Me.TPLSpeedRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLSpeedRPM.Location = New System.Drawing.Point(334, 200)
        Me.TPLSpeedRPM.Name = "TPLSpeedRPM"
        Me.TPLSpeedRPM.Size = New System.Drawing.Size(15, 16)
        Me.TPLSpeedRPM.TabIndex = 161
        Me.TPLSpeedRPM.Text = "0"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(233, 200)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(95, 16)
        Me.Label175.TabIndex = 160
        Me.Label175.Text = "Speed RPM:"
        '
        'TPLpauseeachlayer
        '
        Me.TPLpauseeachlayer.AutoSize = True
        Me.TPLpauseeachlayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLpauseeachlayer.Location = New System.Drawing.Point(334, 175)
        Me.TPLpauseeachlayer.Name = "TPLpauseeachlayer"
        Me.TPLpauseeachlayer.Size = New System.Drawing.Size(15, 16)
        Me.TPLpauseeachlayer.TabIndex = 159
        Me.TPLpauseeachlayer.Text = "0"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(190, 175)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(138, 16)
        Me.Label178.TabIndex = 158
        Me.Label178.Text = "Pause Each Layer:"
        '
        'TPLrampeachlayer
        '
        Me.TPLrampeachlayer.AutoSize = True
        Me.TPLrampeachlayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLrampeachlayer.Location = New System.Drawing.Point(334, 150)
        Me.TPLrampeachlayer.Name = "TPLrampeachlayer"
        Me.TPLrampeachlayer.Size = New System.Drawing.Size(15, 16)
        Me.TPLrampeachlayer.TabIndex = 157
        Me.TPLrampeachlayer.Text = "0"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(193, 150)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(135, 16)
        Me.Label181.TabIndex = 156
        Me.Label181.Text = "Ramp Each Layer:"
        '
        'TPLbobbindirection
        '
        Me.TPLbobbindirection.AutoSize = True
        Me.TPLbobbindirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLbobbindirection.Location = New System.Drawing.Point(334, 125)
        Me.TPLbobbindirection.Name = "TPLbobbindirection"
        Me.TPLbobbindirection.Size = New System.Drawing.Size(15, 16)
        Me.TPLbobbindirection.TabIndex = 155
        Me.TPLbobbindirection.Text = "0"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(201, 125)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(127, 16)
        Me.Label183.TabIndex = 154
        Me.Label183.Text = "Bobbin Direction:"
        '
        'TPLfeederdirection
        '
        Me.TPLfeederdirection.AutoSize = True
        Me.TPLfeederdirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLfeederdirection.Location = New System.Drawing.Point(334, 100)
        Me.TPLfeederdirection.Name = "TPLfeederdirection"
        Me.TPLfeederdirection.Size = New System.Drawing.Size(15, 16)
        Me.TPLfeederdirection.TabIndex = 153
        Me.TPLfeederdirection.Text = "0"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(200, 100)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(128, 16)
        Me.Label185.TabIndex = 152
        Me.Label185.Text = "Feeder Direction:"
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button66.ForeColor = System.Drawing.Color.Black
        Me.Button66.Location = New System.Drawing.Point(438, 153)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(105, 22)
        Me.Button66.TabIndex = 149
        Me.Button66.TabStop = False
        Me.Button66.Text = "Recalculate List"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'TPLtotallayers
        '
        Me.TPLtotallayers.AutoSize = True
        Me.TPLtotallayers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLtotallayers.Location = New System.Drawing.Point(155, 200)
        Me.TPLtotallayers.Name = "TPLtotallayers"
        Me.TPLtotallayers.Size = New System.Drawing.Size(15, 16)
        Me.TPLtotallayers.TabIndex = 148
        Me.TPLtotallayers.Text = "0"
        '
        'label200
        '
        Me.label200.AutoSize = True
        Me.label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label200.Location = New System.Drawing.Point(42, 200)
        Me.label200.Name = "label200"
        Me.label200.Size = New System.Drawing.Size(99, 16)
        Me.label200.TabIndex = 147
        Me.label200.Text = "Total Layers:"
        '
        'TPLwindsperlayer
        '
        Me.TPLwindsperlayer.AutoSize = True
        Me.TPLwindsperlayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLwindsperlayer.Location = New System.Drawing.Point(155, 175)
        Me.TPLwindsperlayer.Name = "TPLwindsperlayer"
        Me.TPLwindsperlayer.Size = New System.Drawing.Size(15, 16)
        Me.TPLwindsperlayer.TabIndex = 146
        Me.TPLwindsperlayer.Text = "0"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(15, 175)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(126, 16)
        Me.Label179.TabIndex = 145
        Me.Label179.Text = "Winds Per Layer:"
        '
        'TPLWinds
        '
        Me.TPLWinds.AutoSize = True
        Me.TPLWinds.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLWinds.Location = New System.Drawing.Point(155, 150)
        Me.TPLWinds.Name = "TPLWinds"
        Me.TPLWinds.Size = New System.Drawing.Size(15, 16)
        Me.TPLWinds.TabIndex = 144
        Me.TPLWinds.Text = "0"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(65, 150)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(76, 16)
        Me.Label176.TabIndex = 143
        Me.Label176.Text = "Windings:"
        '
        'TPLPitch
        '
        Me.TPLPitch.AutoSize = True
        Me.TPLPitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLPitch.Location = New System.Drawing.Point(155, 125)
        Me.TPLPitch.Name = "TPLPitch"
        Me.TPLPitch.Size = New System.Drawing.Size(15, 16)
        Me.TPLPitch.TabIndex = 142
        Me.TPLPitch.Text = "0"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(24, 125)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(117, 16)
        Me.Label174.TabIndex = 141
        Me.Label174.Text = "Pitch/Wire Size:"
        '
        'TPLHeight
        '
        Me.TPLHeight.AutoSize = True
        Me.TPLHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLHeight.Location = New System.Drawing.Point(155, 100)
        Me.TPLHeight.Name = "TPLHeight"
        Me.TPLHeight.Size = New System.Drawing.Size(15, 16)
        Me.TPLHeight.TabIndex = 140
        Me.TPLHeight.Text = "0"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(33, 100)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(108, 16)
        Me.Label171.TabIndex = 139
        Me.Label171.Text = "Pickup Height:"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(17, 62)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(169, 18)
        Me.Label169.TabIndex = 138
        Me.Label169.Text = "Settings for this entry"
        '
        'addtomixedtpllist
        '
        Me.addtomixedtpllist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.addtomixedtpllist.ForeColor = System.Drawing.Color.Black
        Me.addtomixedtpllist.Location = New System.Drawing.Point(438, 62)
        Me.addtomixedtpllist.Name = "addtomixedtpllist"
        Me.addtomixedtpllist.Size = New System.Drawing.Size(105, 22)
        Me.addtomixedtpllist.TabIndex = 137
        Me.addtomixedtpllist.TabStop = False
        Me.addtomixedtpllist.Text = "Add to List >>>"
        Me.addtomixedtpllist.UseVisualStyleBackColor = False
        '
        'backtopickups
        '
        Me.backtopickups.BackColor = System.Drawing.SystemColors.ControlLight
        Me.backtopickups.ForeColor = System.Drawing.Color.Black
        Me.backtopickups.Location = New System.Drawing.Point(145, 20)
        Me.backtopickups.Name = "backtopickups"
        Me.backtopickups.Size = New System.Drawing.Size(105, 22)
        Me.backtopickups.TabIndex = 136
        Me.backtopickups.TabStop = False
        Me.backtopickups.Text = "Back to Pickups"
        Me.backtopickups.UseVisualStyleBackColor = False
        '
        'TPLComboSelect
        '
        Me.TPLComboSelect.BackColor = System.Drawing.Color.PeachPuff
        Me.TPLComboSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TPLComboSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLComboSelect.FormattingEnabled = True
        Me.TPLComboSelect.Location = New System.Drawing.Point(271, 19)
        Me.TPLComboSelect.Name = "TPLComboSelect"
        Me.TPLComboSelect.Size = New System.Drawing.Size(272, 24)
        Me.TPLComboSelect.TabIndex = 2
        Me.TPLComboSelect.TabStop = False
        '
        'tencalcgroup
        '
        Me.tencalcgroup.BackColor = System.Drawing.Color.White
        Me.tencalcgroup.Controls.Add(Me.Label196)
        Me.tencalcgroup.Controls.Add(Me.tenounceresult)
        Me.tencalcgroup.Controls.Add(Me.Label192)
        Me.tencalcgroup.Controls.Add(Me.tenlbsresult)
        Me.tencalcgroup.Controls.Add(Me.Label191)
        Me.tencalcgroup.Controls.Add(Me.Label193)
        Me.tencalcgroup.Controls.Add(Me.dotencalc)
        Me.tencalcgroup.Controls.Add(Me.tenkgresult)
        Me.tencalcgroup.Controls.Add(Me.Label194)
        Me.tencalcgroup.Controls.Add(Me.tengramresult)
        Me.tencalcgroup.Controls.Add(Me.Label195)
        Me.tencalcgroup.Controls.Add(Me.tensionwirediam)
        Me.tencalcgroup.Controls.Add(Me.Label198)
        Me.tencalcgroup.Controls.Add(Me.closewiretensioncalc)
        Me.tencalcgroup.Location = New System.Drawing.Point(587, 11)
        Me.tencalcgroup.Name = "tencalcgroup"
        Me.tencalcgroup.Size = New System.Drawing.Size(297, 380)
        Me.tencalcgroup.TabIndex = 217
        Me.tencalcgroup.TabStop = False
        Me.tencalcgroup.Text = "Wire Tension Calculator"
        Me.tencalcgroup.Visible = False
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(266, 44)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(25, 13)
        Me.Label196.TabIndex = 171
        Me.Label196.Text = "mm"
        '
        'tenounceresult
        '
        Me.tenounceresult.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tenounceresult.Enabled = False
        Me.tenounceresult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tenounceresult.Location = New System.Drawing.Point(202, 179)
        Me.tenounceresult.Name = "tenounceresult"
        Me.tenounceresult.Size = New System.Drawing.Size(64, 22)
        Me.tenounceresult.TabIndex = 170
        Me.tenounceresult.Text = "0"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(1, 182)
        Me.Label192.Name = "Label192"
    End Sub

End Class
