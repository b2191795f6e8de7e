Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        Me.GroupBox21.Controls.Add(Me.Label17)
        Me.GroupBox21.Controls.Add(Me.TextBox4)
        Me.GroupBox21.Controls.Add(Me.Y_speed)
        Me.GroupBox21.Controls.Add(Me.Label50)
        Me.GroupBox21.Controls.Add(Me.YssFreqRAW)
        Me.GroupBox21.Controls.Add(Me.Label16)
        Me.GroupBox21.Controls.Add(Me.ypulses)
        Me.GroupBox21.Controls.Add(Me.Label18)
        Me.GroupBox21.Controls.Add(Me.YssFreq)
        Me.GroupBox21.Controls.Add(Me.yddscalc)
        Me.GroupBox21.Controls.Add(Me.Label28)
        Me.GroupBox21.Controls.Add(Me.Label49)
        Me.GroupBox21.Controls.Add(Me.PictureBox10)
        Me.GroupBox21.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox21.ForeColor = System.Drawing.Color.Black
        Me.GroupBox21.Location = New System.Drawing.Point(16, 204)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(863, 215)
        Me.GroupBox21.TabIndex = 1
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Diagnostics -  This has been included for support reasons and generally you do no" & _
            "t have to worry or even need to know the outputs being dsiplayed."
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(579, 191)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(278, 20)
        Me.Label101.TabIndex = 203
        Me.Label101.Text = "The ARM® Cortex®-M4 processor"
        '
        'xddscalcMSB
        '
        Me.xddscalcMSB.Enabled = False
        Me.xddscalcMSB.Location = New System.Drawing.Point(429, 133)
        Me.xddscalcMSB.Name = "xddscalcMSB"
        Me.xddscalcMSB.Size = New System.Drawing.Size(96, 20)
        Me.xddscalcMSB.TabIndex = 201
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(429, 116)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(78, 13)
        Me.Label98.TabIndex = 202
        Me.Label98.Text = "FFQ Raw MSB"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(170, 116)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(79, 13)
        Me.Label95.TabIndex = 200
        Me.Label95.Text = "BFQ Raw MSB"
        '
        'yddscalcMSB
        '
        Me.yddscalcMSB.Enabled = False
        Me.yddscalcMSB.Location = New System.Drawing.Point(170, 133)
        Me.yddscalcMSB.Name = "yddscalcMSB"
        Me.yddscalcMSB.Size = New System.Drawing.Size(96, 20)
        Me.yddscalcMSB.TabIndex = 199
        '
        'YssFreqRAWMSB
        '
        Me.YssFreqRAWMSB.Enabled = False
        Me.YssFreqRAWMSB.Location = New System.Drawing.Point(284, 133)
        Me.YssFreqRAWMSB.Name = "YssFreqRAWMSB"
        Me.YssFreqRAWMSB.Size = New System.Drawing.Size(96, 20)
        Me.YssFreqRAWMSB.TabIndex = 197
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(284, 116)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(87, 13)
        Me.Label94.TabIndex = 198
        Me.Label94.Text = "BDFQ Raw MSB"
        '
        'XssFreqRAWMSB
        '
        Me.XssFreqRAWMSB.Enabled = False
        Me.XssFreqRAWMSB.Location = New System.Drawing.Point(545, 133)
        Me.XssFreqRAWMSB.Name = "XssFreqRAWMSB"
        Me.XssFreqRAWMSB.Size = New System.Drawing.Size(96, 20)
        Me.XssFreqRAWMSB.TabIndex = 195
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(545, 116)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(86, 13)
        Me.Label89.TabIndex = 196
        Me.Label89.Text = "FDFQ Raw MSB"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(23, 162)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(84, 13)
        Me.Label75.TabIndex = 186
        Me.Label75.Text = "Calculated RPM"
        '
        'basespeed
        '
        Me.basespeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.basespeed.Enabled = False
        Me.basespeed.Location = New System.Drawing.Point(284, 180)
        Me.basespeed.Name = "basespeed"
        Me.basespeed.Size = New System.Drawing.Size(96, 20)
        Me.basespeed.TabIndex = 100
        Me.basespeed.Text = "10"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(284, 162)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 13)
        Me.Label14.TabIndex = 101
        Me.Label14.Text = "Base Speed"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(23, 117)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(107, 13)
        Me.Label71.TabIndex = 185
        Me.Label71.Text = "Raw RPM Feedback"
        '
        'rawrpm
        '
        Me.rawrpm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rawrpm.Enabled = False
        Me.rawrpm.Location = New System.Drawing.Point(23, 137)
        Me.rawrpm.Name = "rawrpm"
        Me.rawrpm.Size = New System.Drawing.Size(96, 20)
        Me.rawrpm.TabIndex = 184
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(429, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 13)
        Me.Label15.TabIndex = 102
        Me.Label15.Text = "Feeder Motor Freq"
        '
        'datacalc
        '
        Me.datacalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datacalc.Enabled = False
        Me.datacalc.Location = New System.Drawing.Point(23, 42)
        Me.datacalc.Name = "datacalc"
        Me.datacalc.Size = New System.Drawing.Size(96, 20)
        Me.datacalc.TabIndex = 98
        '
        'XssFreq
        '
        Me.XssFreq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XssFreq.Enabled = False
        Me.XssFreq.Location = New System.Drawing.Point(545, 42)
        Me.XssFreq.Name = "XssFreq"
        Me.XssFreq.Size = New System.Drawing.Size(96, 20)
        Me.XssFreq.TabIndex = 136
        Me.XssFreq.Text = "10000"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(23, 84)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(96, 20)
        Me.TextBox1.TabIndex = 99
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(545, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 13)
        Me.Label27.TabIndex = 137
        Me.Label27.Text = "FFD"
        '
        'X_Speed
        '
        Me.X_Speed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.X_Speed.Enabled = False
        Me.X_Speed.Location = New System.Drawing.Point(429, 42)
        Me.X_Speed.Name = "X_Speed"
        Me.X_Speed.Size = New System.Drawing.Size(96, 20)
        Me.X_Speed.TabIndex = 93
        Me.X_Speed.Text = "10000"
        '
        'xddscalc
        '
        Me.xddscalc.Enabled = False
        Me.xddscalc.Location = New System.Drawing.Point(429, 84)
        Me.xddscalc.Name = "xddscalc"
        Me.xddscalc.Size = New System.Drawing.Size(96, 20)
        Me.xddscalc.TabIndex = 167
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(23, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(42, 13)
        Me.Label30.TabIndex = 143
        Me.Label30.Text = "DB Out"
        '
        'XssFreqRAW
        '
        Me.XssFreqRAW.Enabled = False
        Me.XssFreqRAW.Location = New System.Drawing.Point(545, 84)
        Me.XssFreqRAW.Name = "XssFreqRAW"
        Me.XssFreqRAW.Size = New System.Drawing.Size(96, 20)
        Me.XssFreqRAW.TabIndex = 169
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(23, 67)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 13)
        Me.Label31.TabIndex = 144
        Me.Label31.Text = "DD Out"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(429, 67)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(75, 13)
        Me.Label45.TabIndex = 171
        Me.Label45.Text = "FFQ Raw LSB"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(545, 67)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(83, 13)
        Me.Label47.TabIndex = 172
        Me.Label47.Text = "FDFQ Raw LSB"
        '
        'xpulses
        '
        Me.xpulses.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xpulses.Enabled = False
        Me.xpulses.Location = New System.Drawing.Point(429, 178)
        Me.xpulses.Name = "xpulses"
        Me.xpulses.Size = New System.Drawing.Size(96, 20)
        Me.xpulses.TabIndex = 94
        Me.xpulses.Text = "1000"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(429, 162)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 13)
        Me.Label17.TabIndex = 117
        Me.Label17.Text = "FCP"
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(23, 179)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(96, 20)
        Me.TextBox4.TabIndex = 153
        '
        'Y_speed
        '
        Me.Y_speed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Y_speed.Enabled = False
        Me.Y_speed.Location = New System.Drawing.Point(170, 42)
        Me.Y_speed.Name = "Y_speed"
        Me.Y_speed.Size = New System.Drawing.Size(96, 20)
        Me.Y_speed.TabIndex = 96
        Me.Y_speed.Text = "10000"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(170, 67)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(76, 13)
        Me.Label50.TabIndex = 173
        Me.Label50.Text = "BFQ Raw LSB"
        '
        'YssFreqRAW
        '
        Me.YssFreqRAW.Enabled = False
        Me.YssFreqRAW.Location = New System.Drawing.Point(284, 84)
        Me.YssFreqRAW.Name = "YssFreqRAW"
        Me.YssFreqRAW.Size = New System.Drawing.Size(96, 20)
        Me.YssFreqRAW.TabIndex = 170
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(170, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(94, 13)
        Me.Label16.TabIndex = 116
        Me.Label16.Text = "Bobbin Motor Freq"
        '
        'ypulses
        '
        Me.ypulses.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ypulses.Enabled = False
        Me.ypulses.Location = New System.Drawing.Point(170, 180)
        Me.ypulses.Name = "ypulses"
        Me.ypulses.Size = New System.Drawing.Size(96, 20)
        Me.ypulses.TabIndex = 95
        Me.ypulses.Text = "1000"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(170, 162)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 13)
        Me.Label18.TabIndex = 118
        Me.Label18.Text = "BCP"
        '
        'YssFreq
        '
        Me.YssFreq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YssFreq.Enabled = False
        Me.YssFreq.Location = New System.Drawing.Point(284, 42)
        Me.YssFreq.Name = "YssFreq"
        Me.YssFreq.Size = New System.Drawing.Size(96, 20)
        Me.YssFreq.TabIndex = 138
        Me.YssFreq.Text = "10000"
        '
        'yddscalc
        '
        Me.yddscalc.Enabled = False
        Me.yddscalc.Location = New System.Drawing.Point(170, 84)
        Me.yddscalc.Name = "yddscalc"
        Me.yddscalc.Size = New System.Drawing.Size(96, 20)
        Me.yddscalc.TabIndex = 168
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(284, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 13)
        Me.Label28.TabIndex = 139
        Me.Label28.Text = "FBD"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(284, 67)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(84, 13)
        Me.Label49.TabIndex = 174
        Me.Label49.Text = "BDFQ Raw LSB"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.STM30F4Series
        Me.PictureBox10.Location = New System.Drawing.Point(663, 18)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(183, 170)
        Me.PictureBox10.TabIndex = 204
        Me.PictureBox10.TabStop = False
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.White
        Me.GroupBox20.Controls.Add(Me.Label104)
        Me.GroupBox20.Controls.Add(Me.CheckPauseCommand)
        Me.GroupBox20.Controls.Add(Me.Label99)
        Me.GroupBox20.Controls.Add(Me.CommandPause)
        Me.GroupBox20.Controls.Add(Me.Label103)
        Me.GroupBox20.Controls.Add(Me.enabletimeout)
        Me.GroupBox20.Controls.Add(Me.Label69)
        Me.GroupBox20.Controls.Add(Me.CDtimeout)
        Me.GroupBox20.Controls.Add(Me.Label24)
        Me.GroupBox20.Controls.Add(Me.pauseboundary)
        Me.GroupBox20.Controls.Add(Me.Label164)
        Me.GroupBox20.Controls.Add(Me.Button26)
        Me.GroupBox20.Controls.Add(Me.ReverseFeeder)
        Me.GroupBox20.Controls.Add(Me.Reversebobbin)
        Me.GroupBox20.Controls.Add(Me.MotorConfig)
        Me.GroupBox20.Controls.Add(Me.Label85)
        Me.GroupBox20.Controls.Add(Me.Label112)
        Me.GroupBox20.Controls.Add(Me.BobJogSpeed)
        Me.GroupBox20.Controls.Add(Me.Label108)
        Me.GroupBox20.Controls.Add(Me.Button34)
        Me.GroupBox20.Controls.Add(Me.Label68)
        Me.GroupBox20.Controls.Add(Me.ComboBox2)
        Me.GroupBox20.Controls.Add(Me.Jogs)
        Me.GroupBox20.Controls.Add(Me.Label90)
        Me.GroupBox20.Controls.Add(Me.Label78)
        Me.GroupBox20.Controls.Add(Me.Label11)
        Me.GroupBox20.Controls.Add(Me.esinstalled)
        Me.GroupBox20.Controls.Add(Me.limitinstalled)
        Me.GroupBox20.Controls.Add(Me.Button27)
        Me.GroupBox20.Controls.Add(Me.Button23)
        Me.GroupBox20.Controls.Add(Me.Button22)
        Me.GroupBox20.Controls.Add(Me.ballscrewpitch)
        Me.GroupBox20.Controls.Add(Me.Label74)
        Me.GroupBox20.Controls.Add(Me.FeederStepsPerRev)
        Me.GroupBox20.Controls.Add(Me.Label73)
        Me.GroupBox20.Controls.Add(Me.speedmultiplier)
        Me.GroupBox20.Controls.Add(Me.Label10)
        Me.GroupBox20.Controls.Add(Me.stepsrev)
        Me.GroupBox20.Controls.Add(Me.Label19)
        Me.GroupBox20.Controls.Add(Me.stepmm)
        Me.GroupBox20.Controls.Add(Me.Label37)
        Me.GroupBox20.ForeColor = System.Drawing.Color.Black
        Me.GroupBox20.Location = New System.Drawing.Point(16, 41)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(863, 152)
        Me.GroupBox20.TabIndex = 0
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Settings"
        '
        'enabletimeout
        '
        Me.enabletimeout.AutoSize = True
        Me.enabletimeout.BackColor = System.Drawing.Color.Transparent
        Me.enabletimeout.Checked = True
        Me.enabletimeout.CheckState = System.Windows.Forms.CheckState.Checked
        Me.enabletimeout.Location = New System.Drawing.Point(567, 17)
        Me.enabletimeout.Name = "enabletimeout"
        Me.enabletimeout.Size = New System.Drawing.Size(124, 17)
        Me.enabletimeout.TabIndex = 213
        Me.enabletimeout.Text = "Enable Timeout Alert"
        Me.enabletimeout.UseVisualStyleBackColor = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Location = New System.Drawing.Point(657, 44)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(47, 13)
        Me.Label69.TabIndex = 212
        Me.Label69.Text = "seconds"
        '
        'CDtimeout
        '
        Me.CDtimeout.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CDtimeout.Location = New System.Drawing.Point(615, 37)
        Me.CDtimeout.Name = "CDtimeout"
        Me.CDtimeout.Size = New System.Drawing.Size(39, 20)
        Me.CDtimeout.TabIndex = 210
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(567, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 211
        Me.Label24.Text = "Timeout"
        '
        'pauseboundary
        '
        Me.pauseboundary.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pauseboundary.Location = New System.Drawing.Point(799, 15)
        Me.pauseboundary.Name = "pauseboundary"
        Me.pauseboundary.Size = New System.Drawing.Size(39, 20)
        Me.pauseboundary.TabIndex = 207
        Me.pauseboundary.Text = "1.0"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Location = New System.Drawing.Point(711, 22)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(85, 13)
        Me.Label164.TabIndex = 208
        Me.Label164.Text = "Pause Boundary"
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Gainsboro
        Me.Button26.ForeColor = System.Drawing.Color.Black
        Me.Button26.Location = New System.Drawing.Point(24, 91)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(158, 26)
        Me.Button26.TabIndex = 206
        Me.Button26.Text = "Auto Detect"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'ReverseFeeder
        '
        Me.ReverseFeeder.AutoSize = True
        Me.ReverseFeeder.BackColor = System.Drawing.Color.Transparent
        Me.ReverseFeeder.Location = New System.Drawing.Point(714, 89)
        Me.ReverseFeeder.Name = "ReverseFeeder"
        Me.ReverseFeeder.Size = New System.Drawing.Size(132, 17)
        Me.ReverseFeeder.TabIndex = 192
        Me.ReverseFeeder.Text = "Reverse Feeder Motor"
        Me.ReverseFeeder.UseVisualStyleBackColor = False
        '
        'Reversebobbin
        '
        Me.Reversebobbin.AutoSize = True
        Me.Reversebobbin.BackColor = System.Drawing.Color.Transparent
        Me.Reversebobbin.Location = New System.Drawing.Point(714, 74)
        Me.Reversebobbin.Name = "Reversebobbin"
        Me.Reversebobbin.Size = New System.Drawing.Size(132, 17)
        Me.Reversebobbin.TabIndex = 191
        Me.Reversebobbin.Text = "Reverse Bobbin Motor"
        Me.Reversebobbin.UseVisualStyleBackColor = False
        '
        'MotorConfig
        '
        Me.MotorConfig.AutoSize = True
        Me.MotorConfig.BackColor = System.Drawing.Color.MediumSlateBlue
        Me.MotorConfig.ForeColor = System.Drawing.Color.Yellow
        Me.MotorConfig.Location = New System.Drawing.Point(137, 12)
        Me.MotorConfig.Name = "MotorConfig"
        Me.MotorConfig.Size = New System.Drawing.Size(0, 13)
        Me.MotorConfig.TabIndex = 190
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(55, 12)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(77, 13)
        Me.Label85.TabIndex = 189
        Me.Label85.Text = "Current Config:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(353, 126)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(31, 13)
        Me.Label112.TabIndex = 188
        Me.Label112.Text = "RPM"
        '
        'BobJogSpeed
        '
        Me.BobJogSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BobJogSpeed.Location = New System.Drawing.Point(289, 119)
        Me.BobJogSpeed.Name = "BobJogSpeed"
        Me.BobJogSpeed.Size = New System.Drawing.Size(58, 20)
        Me.BobJogSpeed.TabIndex = 186
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Location = New System.Drawing.Point(189, 126)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(94, 13)
        Me.Label108.TabIndex = 187
        Me.Label108.Text = "Bobbin Jog Speed"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Gainsboro
        Me.Button34.ForeColor = System.Drawing.Color.Black
        Me.Button34.Location = New System.Drawing.Point(24, 121)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(158, 24)
        Me.Button34.TabIndex = 183
        Me.Button34.Text = "Backup"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Location = New System.Drawing.Point(391, 129)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(97, 13)
        Me.Label68.TabIndex = 182
        Me.Label68.Text = "Set Default Startup"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(489, 122)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(262, 21)
        Me.ComboBox2.TabIndex = 181
        '
        'Jogs
        '
        Me.Jogs.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Jogs.Location = New System.Drawing.Point(289, 89)
        Me.Jogs.Name = "Jogs"
        Me.Jogs.Size = New System.Drawing.Size(95, 20)
        Me.Jogs.TabIndex = 179
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(189, 96)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(94, 13)
        Me.Label90.TabIndex = 180
        Me.Label90.Text = "Feeder Jog Speed"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(450, 11)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(101, 16)
        Me.Label78.TabIndex = 178
        Me.Label78.Text = "Feeder Motor"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(287, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 16)
        Me.Label11.TabIndex = 177
        Me.Label11.Text = "Bobbin Motor"
        '
        'esinstalled
        '
        Me.esinstalled.AutoSize = True
        Me.esinstalled.BackColor = System.Drawing.Color.Transparent
        Me.esinstalled.Location = New System.Drawing.Point(714, 59)
        Me.esinstalled.Name = "esinstalled"
        Me.esinstalled.Size = New System.Drawing.Size(146, 17)
        Me.esinstalled.TabIndex = 176
        Me.esinstalled.Text = "Emergency Stop Installed"
        Me.esinstalled.UseVisualStyleBackColor = False
        '
        'limitinstalled
        '
        Me.limitinstalled.AutoSize = True
        Me.limitinstalled.BackColor = System.Drawing.Color.Transparent
        Me.limitinstalled.Location = New System.Drawing.Point(714, 44)
        Me.limitinstalled.Name = "limitinstalled"
        Me.limitinstalled.Size = New System.Drawing.Size(135, 17)
        Me.limitinstalled.TabIndex = 175
        Me.limitinstalled.Text = "Limit Switches Installed"
        Me.limitinstalled.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Gainsboro
        Me.Button27.ForeColor = System.Drawing.Color.Black
        Me.Button27.Location = New System.Drawing.Point(759, 120)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(98, 26)
        Me.Button27.TabIndex = 174
        Me.Button27.Text = "Save"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Gainsboro
        Me.Button23.ForeColor = System.Drawing.Color.Black
        Me.Button23.Location = New System.Drawing.Point(24, 61)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(158, 26)
        Me.Button23.TabIndex = 172
        Me.Button23.Text = "Mini Coil Winder"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Gainsboro
        Me.Button22.ForeColor = System.Drawing.Color.Black
        Me.Button22.Location = New System.Drawing.Point(24, 31)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(158, 26)
        Me.Button22.TabIndex = 171
        Me.Button22.Text = "200mm Coil Winder"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'ballscrewpitch
        '
        Me.ballscrewpitch.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ballscrewpitch.Location = New System.Drawing.Point(453, 89)
        Me.ballscrewpitch.Name = "ballscrewpitch"
        Me.ballscrewpitch.Size = New System.Drawing.Size(95, 20)
        Me.ballscrewpitch.TabIndex = 169
        Me.ballscrewpitch.Text = "4"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Location = New System.Drawing.Point(419, 96)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(28, 13)
        Me.Label74.TabIndex = 170
        Me.Label74.Text = "BSP"
        '
        'FeederStepsPerRev
        '
        Me.FeederStepsPerRev.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FeederStepsPerRev.Location = New System.Drawing.Point(453, 60)
        Me.FeederStepsPerRev.Name = "FeederStepsPerRev"
        Me.FeederStepsPerRev.Size = New System.Drawing.Size(95, 20)
        Me.FeederStepsPerRev.TabIndex = 167
        Me.FeederStepsPerRev.Text = "1600"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Location = New System.Drawing.Point(412, 67)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(35, 13)
        Me.Label73.TabIndex = 168
        Me.Label73.Text = "SPFR"
        '
        'speedmultiplier
        '
        Me.speedmultiplier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.speedmultiplier.Enabled = False
        Me.speedmultiplier.Location = New System.Drawing.Point(289, 31)
        Me.speedmultiplier.Name = "speedmultiplier"
        Me.speedmultiplier.Size = New System.Drawing.Size(95, 20)
        Me.speedmultiplier.TabIndex = 119
        Me.speedmultiplier.Text = "33.333333334"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(226, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 120
        Me.Label10.Text = "Frequency"
        '
        'stepsrev
        '
        Me.stepsrev.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.stepsrev.Location = New System.Drawing.Point(289, 60)
        Me.stepsrev.Name = "stepsrev"
        Me.stepsrev.Size = New System.Drawing.Size(95, 20)
        Me.stepsrev.TabIndex = 159
        Me.stepsrev.Text = "1600"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(247, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 13)
        Me.Label19.TabIndex = 160
        Me.Label19.Text = "SPBR"
        '
        'stepmm
        '
        Me.stepmm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stepmm.Enabled = False
        Me.stepmm.Location = New System.Drawing.Point(453, 31)
        Me.stepmm.Name = "stepmm"
        Me.stepmm.Size = New System.Drawing.Size(95, 20)
        Me.stepmm.TabIndex = 161
        Me.stepmm.Text = "0.00250"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(390, 38)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(57, 13)
        Me.Label37.TabIndex = 162
        Me.Label37.Text = "Resolution"
        '
        'RawDDS
        '
        Me.RawDDS.AutoSize = True
        Me.RawDDS.Enabled = False
        Me.RawDDS.Location = New System.Drawing.Point(1012, 281)
        Me.RawDDS.Name = "RawDDS"
        Me.RawDDS.Size = New System.Drawing.Size(116, 17)
        Me.RawDDS.TabIndex = 205
        Me.RawDDS.Text = "Send Raw DDS 50"
        Me.RawDDS.UseVisualStyleBackColor = True
        '
        'TrueDDS
        '
        Me.TrueDDS.AutoSize = True
        Me.TrueDDS.Checked = True
        Me.TrueDDS.Enabled = False
        Me.TrueDDS.Location = New System.Drawing.Point(1012, 262)
        Me.TrueDDS.Name = "TrueDDS"
        Me.TrueDDS.Size = New System.Drawing.Size(116, 17)
        Me.TrueDDS.TabIndex = 204
        Me.TrueDDS.TabStop = True
        Me.TrueDDS.Text = "Send True DDS 33"
        Me.TrueDDS.UseVisualStyleBackColor = True
        '
        'keepalive
        '
        Me.keepalive.AutoSize = True
        Me.keepalive.Location = New System.Drawing.Point(1013, 219)
        Me.keepalive.Name = "keepalive"
        Me.keepalive.Size = New System.Drawing.Size(77, 17)
        Me.keepalive.TabIndex = 203
        Me.keepalive.Text = "Keep Alive"
        Me.keepalive.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.GroupBox29)
        Me.TabPage5.ForeColor = System.Drawing.Color.Black
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(898, 534)
        Me.TabPage5.TabIndex = 8
        Me.TabPage5.Text = "Manual Winding Mode"
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.White
        Me.GroupBox29.Controls.Add(Me.Reset3)
        Me.GroupBox29.Controls.Add(Me.MANLimitwarning)
        Me.GroupBox29.Controls.Add(Me.MANespanelwords)
        Me.GroupBox29.Controls.Add(Me.Label136)
        Me.GroupBox29.Controls.Add(Me.MaxManualRPM)
        Me.GroupBox29.Controls.Add(Me.Button57)
        Me.GroupBox29.Controls.Add(Me.PictureBox14)
        Me.GroupBox29.Controls.Add(Me.GroupBox30)
        Me.GroupBox29.Controls.Add(Me.Label100)
        Me.GroupBox29.Controls.Add(Me.ComboBox4)
        Me.GroupBox29.Controls.Add(Me.Label105)
        Me.GroupBox29.Controls.Add(Me.Label106)
        Me.GroupBox29.Controls.Add(Me.ManualTargetWinds)
        Me.GroupBox29.Controls.Add(Me.Button38)
        Me.GroupBox29.Controls.Add(Me.Button39)
        Me.GroupBox29.Controls.Add(Me.Label107)
        Me.GroupBox29.Controls.Add(Me.ManualRPM)
        Me.GroupBox29.Controls.Add(Me.manreply)
        Me.GroupBox29.Controls.Add(Me.Label114)
        Me.GroupBox29.Controls.Add(Me.manconststatus)
        Me.GroupBox29.Controls.Add(Me.Label117)
        Me.GroupBox29.Controls.Add(Me.Manualwindscompleted)
        Me.GroupBox29.Controls.Add(Me.Label118)
        Me.GroupBox29.Location = New System.Drawing.Point(12, 20)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(874, 496)
        Me.GroupBox29.TabIndex = 169
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Manual Control"
        '
        'Reset3
        '
        Me.Reset3.BackColor = System.Drawing.Color.GreenYellow
        Me.Reset3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset3.ForeColor = System.Drawing.Color.Black
        Me.Reset3.Location = New System.Drawing.Point(321, 157)
        Me.Reset3.Name = "Reset3"
        Me.Reset3.Size = New System.Drawing.Size(167, 42)
        Me.Reset3.TabIndex = 189
        Me.Reset3.Text = "RESET"
        Me.Reset3.UseVisualStyleBackColor = False
        Me.Reset3.Visible = False
        '
        'MANLimitwarning
        '
        Me.MANLimitwarning.AutoSize = True
        Me.MANLimitwarning.BackColor = System.Drawing.Color.Red
        Me.MANLimitwarning.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MANLimitwarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MANLimitwarning.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.MANLimitwarning.Location = New System.Drawing.Point(153, 70)
        Me.MANLimitwarning.Name = "MANLimitwarning"
        Me.MANLimitwarning.Size = New System.Drawing.Size(519, 117)
        Me.MANLimitwarning.TabIndex = 188
        Me.MANLimitwarning.Text = "Limit Switch Activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Manually turn feeder motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "unti" & _
            "l this message goes away. "
        Me.MANLimitwarning.Visible = False
        '
        'MANespanelwords
        '
        Me.MANespanelwords.AutoSize = True
        Me.MANespanelwords.BackColor = System.Drawing.Color.Red
        Me.MANespanelwords.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MANespanelwords.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.MANespanelwords.Location = New System.Drawing.Point(153, 15)
        Me.MANespanelwords.Name = "MANespanelwords"
        Me.MANespanelwords.Size = New System.Drawing.Size(535, 111)
        Me.MANespanelwords.TabIndex = 187
        Me.MANespanelwords.Text = "Emergency Stop Button Activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please Release Stop Button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then Click Rese" & _
            "t Below."
        Me.MANespanelwords.Visible = False
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(43, 391)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(175, 29)
        Me.Label136.TabIndex = 186
        Me.Label136.Text = "Maximum RPM"
        '
        'MaxManualRPM
        '
        Me.MaxManualRPM.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MaxManualRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxManualRPM.Location = New System.Drawing.Point(224, 378)
        Me.MaxManualRPM.Name = "MaxManualRPM"
        Me.MaxManualRPM.Size = New System.Drawing.Size(88, 44)
        Me.MaxManualRPM.TabIndex = 185
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.SteelBlue
        Me.Button57.ForeColor = System.Drawing.Color.White
        Me.Button57.Location = New System.Drawing.Point(800, 14)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(66, 25)
        Me.Button57.TabIndex = 184
        Me.Button57.Text = "Help"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.anistatic
        Me.PictureBox14.Location = New System.Drawing.Point(797, 246)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox14.TabIndex = 183
        Me.PictureBox14.TabStop = False
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.White
        Me.GroupBox30.Controls.Add(Me.RadioButton1)
        Me.GroupBox30.Controls.Add(Me.Manualforward)
        Me.GroupBox30.ForeColor = System.Drawing.Color.Black
        Me.GroupBox30.Location = New System.Drawing.Point(729, 365)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox30.TabIndex = 175
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Bob Direction"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(6, 38)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "Reverse"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Manualforward
        '
        Me.Manualforward.AutoSize = True
        Me.Manualforward.Checked = True
        Me.Manualforward.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Manualforward.Location = New System.Drawing.Point(6, 19)
        Me.Manualforward.Name = "Manualforward"
        Me.Manualforward.Size = New System.Drawing.Size(63, 17)
        Me.Manualforward.TabIndex = 0
        Me.Manualforward.TabStop = True
        Me.Manualforward.Text = "Forward"
        Me.Manualforward.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(534, 295)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(232, 26)
        Me.Label100.TabIndex = 174
        Me.Label100.Text = "Choose Windings from Guitar Bobbin Database." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Or set manually in blue box below."
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.PeachPuff
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(533, 327)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(249, 21)
        Me.ComboBox4.TabIndex = 173
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Red
        Me.Label105.Location = New System.Drawing.Point(38, 432)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(750, 40)
        Me.Label105.TabIndex = 172
        Me.Label105.Text = resources.GetString("Label105.Text")
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(331, 391)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(196, 29)
        Me.Label106.TabIndex = 171
        Me.Label106.Text = "Target Windings:"
        '
        'ManualTargetWinds
        '
        Me.ManualTargetWinds.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ManualTargetWinds.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualTargetWinds.Location = New System.Drawing.Point(533, 376)
        Me.ManualTargetWinds.Name = "ManualTargetWinds"
        Me.ManualTargetWinds.Size = New System.Drawing.Size(106, 44)
        Me.ManualTargetWinds.TabIndex = 170
        Me.ManualTargetWinds.Text = "0000"
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.DarkGray
        Me.Button38.Enabled = False
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.Black
        Me.Button38.Location = New System.Drawing.Point(82, 290)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(367, 40)
        Me.Button38.TabIndex = 169
        Me.Button38.Text = "De-Activate Manual Winding Mode"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.LawnGreen
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.Black
        Me.Button39.Location = New System.Drawing.Point(82, 235)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(367, 40)
        Me.Button39.TabIndex = 168
        Me.Button39.Text = "Activate Manual Winding Mode"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(726, 256)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(34, 13)
        Me.Label107.TabIndex = 159
        Me.Label107.Text = "Reply"
        '
        'ManualRPM
        '
        Me.ManualRPM.AutoSize = True
        Me.ManualRPM.BackColor = System.Drawing.Color.Black
        Me.ManualRPM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ManualRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualRPM.ForeColor = System.Drawing.Color.Lime
        Me.ManualRPM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ManualRPM.Location = New System.Drawing.Point(582, 106)
        Me.ManualRPM.Name = "ManualRPM"
        Me.ManualRPM.Size = New System.Drawing.Size(263, 110)
        Me.ManualRPM.TabIndex = 120
        Me.ManualRPM.Text = "0000"
        '
        'manreply
        '
        Me.manreply.AutoSize = True
        Me.manreply.ForeColor = System.Drawing.Color.Red
        Me.manreply.Location = New System.Drawing.Point(766, 256)
        Me.manreply.Name = "manreply"
        Me.manreply.Size = New System.Drawing.Size(13, 13)
        Me.manreply.TabIndex = 164
        Me.manreply.Text = "--"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(641, 41)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(131, 55)
        Me.Label114.TabIndex = 121
        Me.Label114.Text = "RPM"
        '
        'manconststatus
        '
        Me.manconststatus.BackColor = System.Drawing.Color.Red
        Me.manconststatus.Location = New System.Drawing.Point(643, 253)
        Me.manconststatus.Name = "manconststatus"
        Me.manconststatus.Size = New System.Drawing.Size(64, 20)
        Me.manconststatus.TabIndex = 91
        Me.manconststatus.Text = "Un-Plugged"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(553, 256)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(86, 13)
        Me.Label117.TabIndex = 156
        Me.Label117.Text = "Hardware Status"
        '
        'Manualwindscompleted
        '
        Me.Manualwindscompleted.AutoSize = True
        Me.Manualwindscompleted.BackColor = System.Drawing.Color.Black
        Me.Manualwindscompleted.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Manualwindscompleted.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manualwindscompleted.ForeColor = System.Drawing.Color.Lime
        Me.Manualwindscompleted.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Manualwindscompleted.Location = New System.Drawing.Point(27, 106)
        Me.Manualwindscompleted.Name = "Manualwindscompleted"
        Me.Manualwindscompleted.Size = New System.Drawing.Size(507, 110)
        Me.Manualwindscompleted.TabIndex = 118
        Me.Manualwindscompleted.Text = "00000.000"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
