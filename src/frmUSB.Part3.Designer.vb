Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        Me.ToolTip1.SetToolTip(Me.Button16, "This increases the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bobbin Degrees by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.6 Degree when clicked.")
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(3, 45)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(53, 13)
        Me.Label64.TabIndex = 5
        Me.Label64.Text = "( min 0.9 )"
        Me.ToolTip1.SetToolTip(Me.Label64, resources.GetString("Label64.ToolTip"))
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(774, 333)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(90, 23)
        Me.Button7.TabIndex = 197
        Me.Button7.TabStop = False
        Me.Button7.Text = "Add Command"
        Me.ToolTip1.SetToolTip(Me.Button7, "Add Command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will add the command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the settings a" & _
                "bove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the script window.")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.White
        Me.GroupBox12.Controls.Add(Me.Label61)
        Me.GroupBox12.Controls.Add(Me.ASADSpeedco)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Location = New System.Drawing.Point(674, 265)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox12.TabIndex = 204
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Speed"
        Me.ToolTip1.SetToolTip(Me.GroupBox12, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Revolutions Per Minute.")
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(52, 30)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(31, 13)
        Me.Label61.TabIndex = 7
        Me.Label61.Text = "RPM"
        '
        'ASADSpeedco
        '
        Me.ASADSpeedco.BackColor = System.Drawing.Color.PaleGreen
        Me.ASADSpeedco.Location = New System.Drawing.Point(6, 23)
        Me.ASADSpeedco.Name = "ASADSpeedco"
        Me.ASADSpeedco.Size = New System.Drawing.Size(43, 20)
        Me.ASADSpeedco.TabIndex = 0
        Me.ASADSpeedco.TabStop = False
        Me.ASADSpeedco.Text = "100"
        Me.ToolTip1.SetToolTip(Me.ASADSpeedco, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Revolutions Per Minute.")
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.ASADStartramp)
        Me.GroupBox11.Controls.Add(Me.ASADstartrampT)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Black
        Me.GroupBox11.Location = New System.Drawing.Point(478, 198)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox11.TabIndex = 202
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Start Ramp"
        Me.ToolTip1.SetToolTip(Me.GroupBox11, "Start Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradually increase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on startup.")
        '
        'ASADStartramp
        '
        Me.ASADStartramp.AutoSize = True
        Me.ASADStartramp.Checked = True
        Me.ASADStartramp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADStartramp.Location = New System.Drawing.Point(6, 38)
        Me.ASADStartramp.Name = "ASADStartramp"
        Me.ASADStartramp.Size = New System.Drawing.Size(50, 17)
        Me.ASADStartramp.TabIndex = 0
        Me.ASADStartramp.TabStop = True
        Me.ASADStartramp.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ASADStartramp, "Start Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradually increase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on startup.")
        Me.ASADStartramp.UseVisualStyleBackColor = True
        '
        'ASADstartrampT
        '
        Me.ASADstartrampT.AutoSize = True
        Me.ASADstartrampT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADstartrampT.Location = New System.Drawing.Point(6, 19)
        Me.ASADstartrampT.Name = "ASADstartrampT"
        Me.ASADstartrampT.Size = New System.Drawing.Size(47, 17)
        Me.ASADstartrampT.TabIndex = 0
        Me.ASADstartrampT.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ASADstartrampT, "Start Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradually increase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on startup.")
        Me.ASADstartrampT.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.ASADRadioButton10)
        Me.GroupBox10.Controls.Add(Me.ASADFinishRampT)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Black
        Me.GroupBox10.Location = New System.Drawing.Point(772, 265)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox10.TabIndex = 205
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Finish Ramp"
        Me.ToolTip1.SetToolTip(Me.GroupBox10, "Finish Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradually slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on finish.")
        '
        'ASADRadioButton10
        '
        Me.ASADRadioButton10.AutoSize = True
        Me.ASADRadioButton10.Checked = True
        Me.ASADRadioButton10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADRadioButton10.Location = New System.Drawing.Point(6, 38)
        Me.ASADRadioButton10.Name = "ASADRadioButton10"
        Me.ASADRadioButton10.Size = New System.Drawing.Size(50, 17)
        Me.ASADRadioButton10.TabIndex = 0
        Me.ASADRadioButton10.TabStop = True
        Me.ASADRadioButton10.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ASADRadioButton10, "Finish Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradually slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on finish.")
        Me.ASADRadioButton10.UseVisualStyleBackColor = True
        '
        'ASADFinishRampT
        '
        Me.ASADFinishRampT.AutoSize = True
        Me.ASADFinishRampT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADFinishRampT.Location = New System.Drawing.Point(6, 19)
        Me.ASADFinishRampT.Name = "ASADFinishRampT"
        Me.ASADFinishRampT.Size = New System.Drawing.Size(47, 17)
        Me.ASADFinishRampT.TabIndex = 0
        Me.ASADFinishRampT.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ASADFinishRampT, "Finish Ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Setting this to True" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will make the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor gradually slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in speed on finish.")
        Me.ASADFinishRampT.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(545, 336)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(221, 15)
        Me.Label32.TabIndex = 206
        Me.Label32.Text = "Add Advanced Winding Command"
        Me.ToolTip1.SetToolTip(Me.Label32, "Add Command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will add the command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the settings a" & _
                "bove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the script window.")
        '
        'morecommands
        '
        Me.morecommands.BackColor = System.Drawing.SystemColors.Control
        Me.morecommands.ForeColor = System.Drawing.Color.Black
        Me.morecommands.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.morecommands.Location = New System.Drawing.Point(479, 172)
        Me.morecommands.Name = "morecommands"
        Me.morecommands.Size = New System.Drawing.Size(90, 23)
        Me.morecommands.TabIndex = 212
        Me.morecommands.TabStop = False
        Me.morecommands.Text = "More >>>"
        Me.ToolTip1.SetToolTip(Me.morecommands, "This shows more Command Options")
        Me.morecommands.UseVisualStyleBackColor = False
        '
        'moreLabel164
        '
        Me.moreLabel164.AutoSize = True
        Me.moreLabel164.BackColor = System.Drawing.Color.White
        Me.moreLabel164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moreLabel164.ForeColor = System.Drawing.Color.Black
        Me.moreLabel164.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.moreLabel164.Location = New System.Drawing.Point(189, 348)
        Me.moreLabel164.Name = "moreLabel164"
        Me.moreLabel164.Size = New System.Drawing.Size(104, 15)
        Me.moreLabel164.TabIndex = 216
        Me.moreLabel164.Text = "Add  Command"
        Me.ToolTip1.SetToolTip(Me.moreLabel164, "Add Command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will add the command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the settings a" & _
                "bove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the script window.")
        Me.moreLabel164.Visible = False
        '
        'MoreAddcommand
        '
        Me.MoreAddcommand.BackColor = System.Drawing.SystemColors.Control
        Me.MoreAddcommand.ForeColor = System.Drawing.Color.Black
        Me.MoreAddcommand.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MoreAddcommand.Location = New System.Drawing.Point(299, 340)
        Me.MoreAddcommand.Name = "MoreAddcommand"
        Me.MoreAddcommand.Size = New System.Drawing.Size(90, 23)
        Me.MoreAddcommand.TabIndex = 215
        Me.MoreAddcommand.TabStop = False
        Me.MoreAddcommand.Text = "Add Command"
        Me.ToolTip1.SetToolTip(Me.MoreAddcommand, "Add Command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will add the command" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the settings a" & _
                "bove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the script window.")
        Me.MoreAddcommand.UseVisualStyleBackColor = False
        Me.MoreAddcommand.Visible = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.UseHoming)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.OffsetMM)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(12, 116)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(268, 39)
        Me.GroupBox8.TabIndex = 173
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Homing Configuration"
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        '
        'UseHoming
        '
        Me.UseHoming.AutoSize = True
        Me.UseHoming.BackColor = System.Drawing.Color.Transparent
        Me.UseHoming.Location = New System.Drawing.Point(103, 16)
        Me.UseHoming.Name = "UseHoming"
        Me.UseHoming.Size = New System.Drawing.Size(155, 17)
        Me.UseHoming.TabIndex = 0
        Me.UseHoming.TabStop = False
        Me.UseHoming.Text = "Use Homing Offset on Start"
        Me.ToolTip2.SetToolTip(Me.UseHoming, "This enables the homing feature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and will execute on start.")
        Me.UseHoming.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(77, 17)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(23, 13)
        Me.Label57.TabIndex = 155
        Me.Label57.Text = "mm"
        Me.ToolTip2.SetToolTip(Me.Label57, "If Use Homing is enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then the distance entered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "into the Offset box is the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distance it will travel onc" & _
                "e it" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has reached the limit switch.")
        '
        'OffsetMM
        '
        Me.OffsetMM.BackColor = System.Drawing.Color.PaleGreen
        Me.OffsetMM.Location = New System.Drawing.Point(43, 14)
        Me.OffsetMM.Name = "OffsetMM"
        Me.OffsetMM.ReadOnly = True
        Me.OffsetMM.Size = New System.Drawing.Size(31, 20)
        Me.OffsetMM.TabIndex = 0
        Me.OffsetMM.TabStop = False
        Me.OffsetMM.Text = "10"
        Me.ToolTip2.SetToolTip(Me.OffsetMM, "If Use Homing is enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then the distance entered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "into the Offset box is the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distance it will travel onc" & _
                "e it" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has reached the limit switch.")
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(6, 17)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(35, 13)
        Me.Label58.TabIndex = 154
        Me.Label58.Text = "Offset"
        Me.ToolTip2.SetToolTip(Me.Label58, "If Use Homing is enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then the distance entered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "into the Offset box is the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distance it will travel onc" & _
                "e it" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "has reached the limit switch.")
        '
        'Button20
        '
        Me.Button20.Image = My.Resources.Resources.Q
        Me.Button20.Location = New System.Drawing.Point(374, 71)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(24, 22)
        Me.Button20.TabIndex = 0
        Me.Button20.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button20, "Clicking this button shows" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The Manual Speed Override" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Warning screen.")
        Me.Button20.UseVisualStyleBackColor = True
        '
        'ADhomeit
        '
        Me.ADhomeit.BackColor = System.Drawing.Color.Yellow
        Me.ADhomeit.Enabled = False
        Me.ADhomeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ADhomeit.ForeColor = System.Drawing.Color.Black
        Me.ADhomeit.Image = My.Resources.Resources.home
        Me.ADhomeit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADhomeit.Location = New System.Drawing.Point(327, 16)
        Me.ADhomeit.Name = "ADhomeit"
        Me.ADhomeit.Size = New System.Drawing.Size(76, 37)
        Me.ADhomeit.TabIndex = 0
        Me.ADhomeit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADhomeit, "Clicking the Home button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The machine will move th" & _
                "e feeder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the left until it reaches the limit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "switch." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It then moves the" & _
                " feeder to the right" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "using the offset distance that is set.")
        Me.ADhomeit.UseVisualStyleBackColor = False
        '
        'ADButton12
        '
        Me.ADButton12.BackColor = System.Drawing.Color.OrangeRed
        Me.ADButton12.Enabled = False
        Me.ADButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ADButton12.ForeColor = System.Drawing.Color.White
        Me.ADButton12.Image = My.Resources.Resources._stop
        Me.ADButton12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton12.Location = New System.Drawing.Point(163, 16)
        Me.ADButton12.Name = "ADButton12"
        Me.ADButton12.Size = New System.Drawing.Size(76, 37)
        Me.ADButton12.TabIndex = 0
        Me.ADButton12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADButton12, "Clicking the Stop button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will stop the script be" & _
                "ing processed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADButton12.UseVisualStyleBackColor = False
        '
        'ADButton25
        '
        Me.ADButton25.BackColor = System.Drawing.SystemColors.Control
        Me.ADButton25.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.ADButton25.ForeColor = System.Drawing.Color.Black
        Me.ADButton25.Image = My.Resources.Resources.rightarrow
        Me.ADButton25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton25.Location = New System.Drawing.Point(180, 64)
        Me.ADButton25.Name = "ADButton25"
        Me.ADButton25.Size = New System.Drawing.Size(45, 43)
        Me.ADButton25.TabIndex = 0
        Me.ADButton25.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADButton25, "Clicking the right arrow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will jog the machine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "feeder to the right.")
        Me.ADButton25.UseVisualStyleBackColor = False
        '
        'ADButton24
        '
        Me.ADButton24.BackColor = System.Drawing.SystemColors.Control
        Me.ADButton24.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.ADButton24.ForeColor = System.Drawing.Color.Black
        Me.ADButton24.Image = My.Resources.Resources.leftarrow
        Me.ADButton24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton24.Location = New System.Drawing.Point(129, 64)
        Me.ADButton24.Name = "ADButton24"
        Me.ADButton24.Size = New System.Drawing.Size(45, 43)
        Me.ADButton24.TabIndex = 0
        Me.ADButton24.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADButton24, "Clicking the left arrow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will jog the machine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "feeder to the left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADButton24.UseVisualStyleBackColor = False
        '
        'ADButton18
        '
        Me.ADButton18.BackColor = System.Drawing.Color.LawnGreen
        Me.ADButton18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADButton18.ForeColor = System.Drawing.Color.Black
        Me.ADButton18.Image = My.Resources.Resources.start
        Me.ADButton18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton18.Location = New System.Drawing.Point(81, 16)
        Me.ADButton18.Name = "ADButton18"
        Me.ADButton18.Size = New System.Drawing.Size(76, 37)
        Me.ADButton18.TabIndex = 0
        Me.ADButton18.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADButton18, "Clicking the Start button will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start executing each comma" & _
                "nd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the script window." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ADButton18.UseVisualStyleBackColor = False
        '
        'ADButton19
        '
        Me.ADButton19.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ADButton19.Enabled = False
        Me.ADButton19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ADButton19.ForeColor = System.Drawing.Color.Black
        Me.ADButton19.Image = My.Resources.Resources.pause
        Me.ADButton19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton19.Location = New System.Drawing.Point(245, 16)
        Me.ADButton19.Name = "ADButton19"
        Me.ADButton19.Size = New System.Drawing.Size(76, 37)
        Me.ADButton19.TabIndex = 0
        Me.ADButton19.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADButton19, "Clicking the Pause button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will pause the c" & _
                "urrent command." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The button will change" & _
                " to Resume " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and will continue when clicked.")
        Me.ADButton19.UseVisualStyleBackColor = False
        '
        'ToolTip2
        '
        Me.ToolTip2.AutoPopDelay = 20000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ReshowDelay = 100
        Me.ToolTip2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip2.ToolTipTitle = "Automated Bobbin Winding"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(16, 63)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(178, 13)
        Me.Label77.TabIndex = 113
        Me.Label77.Text = "---------------------------------------------------------"
        Me.ToolTip2.SetToolTip(Me.Label77, "Clicking the Firmware button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will get back the current v" & _
                "ersion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that is programmed into the machine")
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label163.Location = New System.Drawing.Point(387, 92)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(22, 13)
        Me.Label163.TabIndex = 198
        Me.Label163.Text = "rev"
        Me.ToolTip2.SetToolTip(Me.Label163, "This is the amount of full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revolutions that the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor will move when " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either of the Jog b" & _
                "uttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'ADbobbinjogrev
        '
        Me.ADbobbinjogrev.BackColor = System.Drawing.Color.PaleGreen
        Me.ADbobbinjogrev.Location = New System.Drawing.Point(351, 85)
        Me.ADbobbinjogrev.Name = "ADbobbinjogrev"
        Me.ADbobbinjogrev.ReadOnly = True
        Me.ADbobbinjogrev.Size = New System.Drawing.Size(34, 20)
        Me.ADbobbinjogrev.TabIndex = 197
        Me.ADbobbinjogrev.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ADbobbinjogrev, "This is the amount of full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revolutions that the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor will move when " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either of the Jog b" & _
                "uttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label162.Location = New System.Drawing.Point(228, 89)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(116, 13)
        Me.Label162.TabIndex = 199
        Me.Label162.Text = "Bobbin Travel per click"
        Me.ToolTip2.SetToolTip(Me.Label162, "This is the amount of full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revolutions that the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor will move when " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either of the Jog b" & _
                "uttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(418, 185)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(113, 20)
        Me.Label173.TabIndex = 151
        Me.Label173.Text = "Total Windings"
        Me.ToolTip2.SetToolTip(Me.Label173, "This counter shows the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "total amount of winds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that have been completed.")
        '
        'TPLCombinationWinds
        '
        Me.TPLCombinationWinds.AutoSize = True
        Me.TPLCombinationWinds.BackColor = System.Drawing.Color.Black
        Me.TPLCombinationWinds.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLCombinationWinds.ForeColor = System.Drawing.Color.Lime
        Me.TPLCombinationWinds.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TPLCombinationWinds.Location = New System.Drawing.Point(420, 205)
        Me.TPLCombinationWinds.Name = "TPLCombinationWinds"
        Me.TPLCombinationWinds.Size = New System.Drawing.Size(135, 31)
        Me.TPLCombinationWinds.TabIndex = 150
        Me.TPLCombinationWinds.Text = "00000.00"
        Me.ToolTip2.SetToolTip(Me.TPLCombinationWinds, "This counter shows the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "total amount of winds" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that have been completed.")
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(25, 25)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(229, 20)
        Me.Label165.TabIndex = 129
        Me.Label165.Text = "Saved Mixed TPL combinations"
        Me.ToolTip2.SetToolTip(Me.Label165, "Wire Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the thickness of your wire " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or the pitch you wish the feeder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "arm to move eac" & _
                "h wind." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting and the bobbin width." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.White
        Me.GroupBox31.Controls.Add(Me.DIRCCW)
        Me.GroupBox31.Controls.Add(Me.DIRCW)
        Me.GroupBox31.ForeColor = System.Drawing.Color.Black
        Me.GroupBox31.Location = New System.Drawing.Point(101, 160)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(82, 78)
        Me.GroupBox31.TabIndex = 0
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Bobbin Direction"
        Me.ToolTip2.SetToolTip(Me.GroupBox31, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        '
        'DIRCCW
        '
        Me.DIRCCW.AutoSize = True
        Me.DIRCCW.BackColor = System.Drawing.Color.Transparent
        Me.DIRCCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DIRCCW.Location = New System.Drawing.Point(6, 48)
        Me.DIRCCW.Name = "DIRCCW"
        Me.DIRCCW.Size = New System.Drawing.Size(65, 17)
        Me.DIRCCW.TabIndex = 0
        Me.DIRCCW.Text = "Reverse"
        Me.ToolTip2.SetToolTip(Me.DIRCCW, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        Me.DIRCCW.UseVisualStyleBackColor = False
        '
        'DIRCW
        '
        Me.DIRCW.AutoSize = True
        Me.DIRCW.BackColor = System.Drawing.Color.Transparent
        Me.DIRCW.Checked = True
        Me.DIRCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DIRCW.Location = New System.Drawing.Point(6, 29)
        Me.DIRCW.Name = "DIRCW"
        Me.DIRCW.Size = New System.Drawing.Size(63, 17)
        Me.DIRCW.TabIndex = 0
        Me.DIRCW.TabStop = True
        Me.DIRCW.Text = "Forward"
        Me.ToolTip2.SetToolTip(Me.DIRCW, "Bobbin Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the Bobbin Motor")
        Me.DIRCW.UseVisualStyleBackColor = False
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.White
        Me.GroupBox28.Controls.Add(Me.RadioButton5)
        Me.GroupBox28.Controls.Add(Me.WireRight)
        Me.GroupBox28.ForeColor = System.Drawing.Color.Black
        Me.GroupBox28.Location = New System.Drawing.Point(13, 160)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(82, 78)
        Me.GroupBox28.TabIndex = 0
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Wire Direction"
        Me.ToolTip2.SetToolTip(Me.GroupBox28, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This set whether to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right.")
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton5.Location = New System.Drawing.Point(6, 48)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = "Left"
        Me.ToolTip2.SetToolTip(Me.RadioButton5, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This set whether to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right.")
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'WireRight
        '
        Me.WireRight.AutoSize = True
        Me.WireRight.BackColor = System.Drawing.Color.Transparent
        Me.WireRight.Checked = True
        Me.WireRight.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WireRight.Location = New System.Drawing.Point(6, 29)
        Me.WireRight.Name = "WireRight"
        Me.WireRight.Size = New System.Drawing.Size(50, 17)
        Me.WireRight.TabIndex = 0
        Me.WireRight.TabStop = True
        Me.WireRight.Text = "Right"
        Me.ToolTip2.SetToolTip(Me.WireRight, "Wire Direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This set whether to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "move the feeder arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left or Right.")
        Me.WireRight.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.PeachPuff
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(9, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(272, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ToolTip2.SetToolTip(Me.ComboBox1, "This pull down box allows you to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "select a previously saved bobbi" & _
                "n.")
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(12, 43)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(55, 22)
        Me.Button9.TabIndex = 0
        Me.Button9.TabStop = False
        Me.Button9.Text = "Save"
        Me.ToolTip2.SetToolTip(Me.Button9, "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking on this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will allow you to save the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the current settings you" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "have configure" & _
                "d.")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(73, 43)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(55, 22)
        Me.Button11.TabIndex = 0
        Me.Button11.TabStop = False
        Me.Button11.Text = "Remove"
        Me.ToolTip2.SetToolTip(Me.Button11, "Remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking on this button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "will allow you remove a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "previously saved bobbin.")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.increments)
        Me.GroupBox7.Controls.Add(Me.ramppause)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(189, 160)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(91, 78)
        Me.GroupBox7.TabIndex = 167
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Ramping Configuration"
        Me.ToolTip2.SetToolTip(Me.GroupBox7, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the S" & _
                "tart and Finish ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors.")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(5, 52)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 13)
        Me.Label29.TabIndex = 142
        Me.Label29.Text = "Steps"
        Me.ToolTip2.SetToolTip(Me.Label29, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the S" & _
                "tart and Finish ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors.")
        '
        'increments
        '
        Me.increments.BackColor = System.Drawing.Color.White
        Me.increments.Location = New System.Drawing.Point(45, 49)
        Me.increments.Name = "increments"
        Me.increments.ReadOnly = True
        Me.increments.Size = New System.Drawing.Size(31, 20)
        Me.increments.TabIndex = 0
        Me.increments.TabStop = False
        Me.increments.Text = "100"
        Me.ToolTip2.SetToolTip(Me.increments, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the S" & _
                "tart and Finish ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors.")
        '
        'ramppause
        '
        Me.ramppause.BackColor = System.Drawing.Color.White
        Me.ramppause.Location = New System.Drawing.Point(45, 27)
        Me.ramppause.Name = "ramppause"
        Me.ramppause.ReadOnly = True
        Me.ramppause.Size = New System.Drawing.Size(31, 20)
        Me.ramppause.TabIndex = 0
        Me.ramppause.TabStop = False
        Me.ramppause.Text = "10"
        Me.ToolTip2.SetToolTip(Me.ramppause, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the S" & _
                "tart and Finish ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors.")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(3, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 13)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = "Pause"
        Me.ToolTip2.SetToolTip(Me.Label21, "Ramping Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These two options control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the velocity and acceleration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the S" & _
                "tart and Finish ramping" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the motors.")
        '
        'pauseatendofeachlayer
        '
        Me.pauseatendofeachlayer.AutoSize = True
        Me.pauseatendofeachlayer.BackColor = System.Drawing.Color.Transparent
        Me.pauseatendofeachlayer.Location = New System.Drawing.Point(125, 249)
        Me.pauseatendofeachlayer.Name = "pauseatendofeachlayer"
        Me.pauseatendofeachlayer.Size = New System.Drawing.Size(153, 17)
        Me.pauseatendofeachlayer.TabIndex = 0
        Me.pauseatendofeachlayer.TabStop = False
        Me.pauseatendofeachlayer.Text = "Pause at end of each layer"
        Me.ToolTip2.SetToolTip(Me.pauseatendofeachlayer, "Pause at end of each layer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If checked then the machine will pause" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "at the end of each layer.")
        Me.pauseatendofeachlayer.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Location = New System.Drawing.Point(13, 356)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.TabStop = False
        Me.CheckBox2.Text = "Disable Hover Help Tips"
        Me.ToolTip2.SetToolTip(Me.CheckBox2, "If it gets annoying having" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Hover Tips popping up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "then tick this box to disable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "them.")
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.calculatedspeed)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.SpeedGB)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(12, 274)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(267, 75)
        Me.GroupBox6.TabIndex = 172
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Bobbin Speed"
        Me.ToolTip2.SetToolTip(Me.GroupBox6, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Revolutions Per Minute.")
        '
        'calculatedspeed
        '
        Me.calculatedspeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calculatedspeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.calculatedspeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calculatedspeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.calculatedspeed.Location = New System.Drawing.Point(146, 41)
        Me.calculatedspeed.Name = "calculatedspeed"
        Me.calculatedspeed.Size = New System.Drawing.Size(61, 26)
        Me.calculatedspeed.TabIndex = 0
        Me.calculatedspeed.Text = "0000"
        Me.ToolTip2.SetToolTip(Me.calculatedspeed, resources.GetString("calculatedspeed.ToolTip"))
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(215, 43)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 20)
        Me.Label36.TabIndex = 130
        Me.Label36.Text = "RPM"
        Me.ToolTip2.SetToolTip(Me.Label36, resources.GetString("Label36.ToolTip"))
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(6, 43)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(135, 20)
        Me.Label43.TabIndex = 128
        Me.Label43.Text = "Calculated Speed"
        Me.ToolTip2.SetToolTip(Me.Label43, resources.GetString("Label43.ToolTip"))
        '
        'SpeedGB
        '
        Me.SpeedGB.BackColor = System.Drawing.Color.PaleGreen
        Me.SpeedGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedGB.Location = New System.Drawing.Point(146, 12)
        Me.SpeedGB.Name = "SpeedGB"
        Me.SpeedGB.ReadOnly = True
        Me.SpeedGB.Size = New System.Drawing.Size(61, 26)
        Me.SpeedGB.TabIndex = 0
        Me.SpeedGB.TabStop = False
        Me.SpeedGB.Text = "200"
        Me.ToolTip2.SetToolTip(Me.SpeedGB, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Revolutions Per Minute.")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(215, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(44, 20)
        Me.Label39.TabIndex = 127
        Me.Label39.Text = "RPM"
        Me.ToolTip2.SetToolTip(Me.Label39, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Revolutions Per Minute.")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 15)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(115, 20)
        Me.Label38.TabIndex = 125
        Me.Label38.Text = "Desired Speed"
        Me.ToolTip2.SetToolTip(Me.Label38, "Speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This sets the speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Revolutions Per Minute.")
        '
        'rampeachlayer
        '
        Me.rampeachlayer.AutoSize = True
        Me.rampeachlayer.BackColor = System.Drawing.Color.Transparent
        Me.rampeachlayer.Location = New System.Drawing.Point(13, 249)
        Me.rampeachlayer.Name = "rampeachlayer"
        Me.rampeachlayer.Size = New System.Drawing.Size(106, 17)
        Me.rampeachlayer.TabIndex = 0
        Me.rampeachlayer.TabStop = False
        Me.rampeachlayer.Text = "Ramp each layer"
        Me.ToolTip2.SetToolTip(Me.rampeachlayer, "Ramp Each Layer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If this is checked then the machine will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "automatically Ramp up and Down for ea" & _
                "ch layer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.rampeachlayer.UseVisualStyleBackColor = False
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.PeachPuff
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(9, 18)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(272, 21)
        Me.ComboBox3.TabIndex = 0
        Me.ComboBox3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ComboBox3, "This pull down box allows you to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "select a previously saved bobbi" & _
                "n.")
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(527, 77)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(23, 13)
        Me.Label116.TabIndex = 72
        Me.Label116.Text = "mm"
        Me.ToolTip2.SetToolTip(Me.Label116, "This is the distance in mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that the feeder will move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.PaleGreen
        Me.TextBox39.Location = New System.Drawing.Point(491, 70)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(30, 20)
        Me.TextBox39.TabIndex = 0
        Me.TextBox39.TabStop = False
        Me.ToolTip2.SetToolTip(Me.TextBox39, "This is the distance in mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that the feeder will move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(368, 74)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(116, 13)
        Me.Label115.TabIndex = 73
        Me.Label115.Text = "Feeder Travel per click"
        Me.ToolTip2.SetToolTip(Me.Label115, "This is the distance in mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that the feeder will move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when either of the Jog buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'msover
        '
        Me.msover.AutoSize = True
        Me.msover.BackColor = System.Drawing.Color.Transparent
        Me.msover.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msover.Location = New System.Drawing.Point(362, 125)
        Me.msover.Name = "msover"
        Me.msover.Size = New System.Drawing.Size(194, 24)
        Me.msover.TabIndex = 0
        Me.msover.TabStop = False
        Me.msover.Text = "Manual Speed Override"
        Me.ToolTip2.SetToolTip(Me.msover, resources.GetString("msover.ToolTip"))
        Me.msover.UseVisualStyleBackColor = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(527, 101)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(22, 13)
        Me.Label84.TabIndex = 195
        Me.Label84.Text = "rev"
        Me.ToolTip2.SetToolTip(Me.Label84, "This is the amount of full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revolutions that the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor will move when " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either of the Jog b" & _
                "uttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'bobbinjogrev
        '
        Me.bobbinjogrev.BackColor = System.Drawing.Color.PaleGreen
        Me.bobbinjogrev.Location = New System.Drawing.Point(491, 94)
        Me.bobbinjogrev.Name = "bobbinjogrev"
        Me.bobbinjogrev.ReadOnly = True
        Me.bobbinjogrev.Size = New System.Drawing.Size(30, 20)
        Me.bobbinjogrev.TabIndex = 0
        Me.bobbinjogrev.TabStop = False
        Me.ToolTip2.SetToolTip(Me.bobbinjogrev, "This is the amount of full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revolutions that the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor will move when " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either of the Jog b" & _
                "uttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(368, 98)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(116, 13)
        Me.Label83.TabIndex = 196
        Me.Label83.Text = "Bobbin Travel per click"
        Me.ToolTip2.SetToolTip(Me.Label83, "This is the amount of full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revolutions that the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "motor will move when " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "either of the Jog b" & _
                "uttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are clicked.")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(404, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 13)
        Me.Label20.TabIndex = 156
        Me.Label20.Text = "Hardware Status"
        Me.ToolTip2.SetToolTip(Me.Label20, "Shows if the Coil Winder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is connected to the computer")
        '
        'oklabel
        '
        Me.oklabel.AutoSize = True
        Me.oklabel.ForeColor = System.Drawing.Color.Red
        Me.oklabel.Location = New System.Drawing.Point(532, 40)
        Me.oklabel.Name = "oklabel"
        Me.oklabel.Size = New System.Drawing.Size(13, 13)
        Me.oklabel.TabIndex = 105
        Me.oklabel.Text = "--"
        Me.ToolTip2.SetToolTip(Me.oklabel, "Reply comms back from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "interface.")
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.Red
        Me.TextBox40.Location = New System.Drawing.Point(491, 75)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(64, 20)
        Me.TextBox40.TabIndex = 0
        Me.TextBox40.TabStop = False
        Me.TextBox40.Text = "Un-Plugged"
        Me.ToolTip2.SetToolTip(Me.TextBox40, "Shows if the Coil Winder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is connected to the computer")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(522, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 110
        Me.Label9.Text = "Reply"
        Me.ToolTip2.SetToolTip(Me.Label9, "Reply comms back from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "interface.")
        '
        'calctotllayers
        '
        Me.calctotllayers.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calctotllayers.Enabled = False
        Me.calctotllayers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calctotllayers.ForeColor = System.Drawing.Color.Black
        Me.calctotllayers.Location = New System.Drawing.Point(188, 42)
        Me.calctotllayers.Name = "calctotllayers"
        Me.calctotllayers.Size = New System.Drawing.Size(60, 22)
        Me.calctotllayers.TabIndex = 0
        Me.calctotllayers.TabStop = False
        Me.calctotllayers.Text = "4"
        Me.ToolTip2.SetToolTip(Me.calctotllayers, "Calculated Total Layers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is automatically calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the width of bobbin and wire size, al" & _
                "ong" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the total winding required.")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(29, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 16)
        Me.Label13.TabIndex = 176
        Me.Label13.Text = "Calculated Total Layers"
        Me.ToolTip2.SetToolTip(Me.Label13, "Calculated Total Layers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is automatically calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the width of bobbin and wire size, al" & _
                "ong" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with the total winding required.")
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(174, 16)
        Me.Label26.TabIndex = 172
        Me.Label26.Text = "Calculated Winds Per Layer"
        Me.ToolTip2.SetToolTip(Me.Label26, "Calculated Winds Per Layer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is automatically calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the width of bobbin a" & _
                "nd wire size.")
        '
        'ptype
        '
        Me.ptype.AutoSize = True
        Me.ptype.BackColor = System.Drawing.Color.Maroon
        Me.ptype.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ptype.ForeColor = System.Drawing.Color.White
        Me.ptype.Location = New System.Drawing.Point(177, 72)
        Me.ptype.Name = "ptype"
        Me.ptype.Size = New System.Drawing.Size(129, 20)
        Me.ptype.TabIndex = 0
        Me.ptype.Text = "------------------------"
        Me.ToolTip2.SetToolTip(Me.ptype, "Bobbin Name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This displays the name of the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current bobbin loaded.")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(7, 73)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 20)
        Me.Label23.TabIndex = 168
        Me.Label23.Text = "Bobbin Name Loaded"
        Me.ToolTip2.SetToolTip(Me.Label23, "Bobbin Name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This displays the name of the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current bobbin loaded.")
        '
        'windsperlayerori
        '
        Me.windsperlayerori.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.windsperlayerori.Enabled = False
        Me.windsperlayerori.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.windsperlayerori.ForeColor = System.Drawing.Color.Black
        Me.windsperlayerori.Location = New System.Drawing.Point(188, 15)
        Me.windsperlayerori.Name = "windsperlayerori"
        Me.windsperlayerori.Size = New System.Drawing.Size(60, 22)
        Me.windsperlayerori.TabIndex = 0
        Me.windsperlayerori.TabStop = False
        Me.windsperlayerori.Text = "157"
        Me.ToolTip2.SetToolTip(Me.windsperlayerori, "Calculated Winds Per Layer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is automatically calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the width of bobbin a" & _
                "nd wire size.")
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(403, 69)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 20)
        Me.Label41.TabIndex = 129
        Me.Label41.Text = "mm"
        Me.ToolTip2.SetToolTip(Me.Label41, "Bobbin Width" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the width of the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "core you wish to wind ac" & _
                "ross." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Layers will be auto calculated based" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on this setting and the wire size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GBTotalWinds
        '
        Me.GBTotalWinds.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBTotalWinds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBTotalWinds.Location = New System.Drawing.Point(348, 117)
        Me.GBTotalWinds.Name = "GBTotalWinds"
        Me.GBTotalWinds.ReadOnly = True
        Me.GBTotalWinds.Size = New System.Drawing.Size(66, 26)
        Me.GBTotalWinds.TabIndex = 0
        Me.GBTotalWinds.TabStop = False
        Me.GBTotalWinds.Text = "400"
    End Sub

End Class
