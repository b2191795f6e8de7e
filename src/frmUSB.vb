Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))

        Me.f1RAW.Visible = False

        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Standard Script Engine"

        'ADGroupBox30
        Me.ADGroupBox30.BackColor = System.Drawing.Color.White
        Me.ADGroupBox30.Controls.Add(Me.ADwiresize2)
        Me.ADGroupBox30.Controls.Add(Me.Label111)
        Me.ADGroupBox30.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox30.Location = New System.Drawing.Point(576, 34)
        Me.ADGroupBox30.Name = "ADGroupBox30"
        Me.ADGroupBox30.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox30.TabIndex = 170
        Me.ADGroupBox30.TabStop = False
        Me.ADGroupBox30.Text = "Wire Size"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox30, resources.GetString("ADGroupBox30.ToolTip"))

        'ADwiresize2
        Me.ADwiresize2.BackColor = System.Drawing.Color.PaleGreen
        Me.ADwiresize2.Location = New System.Drawing.Point(6, 25)
        Me.ADwiresize2.Name = "ADwiresize2"
        Me.ADwiresize2.Size = New System.Drawing.Size(78, 20)
        Me.ADwiresize2.TabIndex = 0
        Me.ADwiresize2.TabStop = False
        Me.ADwiresize2.Text = "000.1000"
        Me.ToolTip1.SetToolTip(Me.ADwiresize2, resources.GetString("ADwiresize2.ToolTip"))

        'Label111
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(61, 45)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(23, 13)
        Me.Label111.TabIndex = 4
        Me.Label111.Text = "mm"
        Me.ToolTip1.SetToolTip(Me.Label111, resources.GetString("Label111.ToolTip"))

        'ADGroupBox31
        Me.ADGroupBox31.BackColor = System.Drawing.Color.White
        Me.ADGroupBox31.Controls.Add(Me.ADDIRCCW)
        Me.ADGroupBox31.Controls.Add(Me.ADDIRCW)
        Me.ADGroupBox31.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox31.Location = New System.Drawing.Point(772, 34)
        Me.ADGroupBox31.Name = "ADGroupBox31"
        Me.ADGroupBox31.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox31.TabIndex = 169
        Me.ADGroupBox31.TabStop = False
        Me.ADGroupBox31.Text = "Bob Direction"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox31, "Bobbin Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This sets the direction" & ChrW(13) & ChrW(10) & "of the Bobbin " &
        "Motor")

        'ADDIRCCW
        Me.ADDIRCCW.AutoSize = True
        Me.ADDIRCCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADDIRCCW.Location = New System.Drawing.Point(6, 38)
        Me.ADDIRCCW.Name = "ADDIRCCW"
        Me.ADDIRCCW.Size = New System.Drawing.Size(65, 17)
        Me.ADDIRCCW.TabIndex = 0
        Me.ADDIRCCW.Text = "Reverse"
        Me.ToolTip1.SetToolTip(Me.ADDIRCCW, "Bobbin Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This sets the direction" & ChrW(13) & ChrW(10) & "of the Bobbin " &
        "Motor")
        Me.ADDIRCCW.UseVisualStyleBackColor = True
        '
        'ADDIRCW
        '
        Me.ADDIRCW.AutoSize = True
        Me.ADDIRCW.Checked = True
        Me.ADDIRCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADDIRCW.Location = New System.Drawing.Point(6, 19)
        Me.ADDIRCW.Name = "ADDIRCW"
        Me.ADDIRCW.Size = New System.Drawing.Size(63, 17)
        Me.ADDIRCW.TabIndex = 0
        Me.ADDIRCW.TabStop = True
        Me.ADDIRCW.Text = "Forward"
        Me.ToolTip1.SetToolTip(Me.ADDIRCW, "Bobbin Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This sets the direction" & ChrW(13) & ChrW(10) & "of the Bobbin " &
        "Motor")
        Me.ADDIRCW.UseVisualStyleBackColor = True
        '
        'ADGroupBox28
        '
        Me.ADGroupBox28.BackColor = System.Drawing.Color.White
        Me.ADGroupBox28.Controls.Add(Me.ADRadioButton5)
        Me.ADGroupBox28.Controls.Add(Me.ADWireRight)
        Me.ADGroupBox28.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox28.Location = New System.Drawing.Point(478, 101)
        Me.ADGroupBox28.Name = "ADGroupBox28"
        Me.ADGroupBox28.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox28.TabIndex = 172
        Me.ADGroupBox28.TabStop = False
        Me.ADGroupBox28.Text = "Wire Direction"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox28, "Wire Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This set whether to" & ChrW(13) & ChrW(10) & "move the feeder arm" &
        ChrW(13) & ChrW(10) & "Left or Right." & ChrW(13) & ChrW(10))
        '
        'ADRadioButton5
        '
        Me.ADRadioButton5.AutoSize = True
        Me.ADRadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADRadioButton5.Location = New System.Drawing.Point(6, 38)
        Me.ADRadioButton5.Name = "ADRadioButton5"
        Me.ADRadioButton5.Size = New System.Drawing.Size(43, 17)
        Me.ADRadioButton5.TabIndex = 0
        Me.ADRadioButton5.Text = "Left"
        Me.ToolTip1.SetToolTip(Me.ADRadioButton5, "Wire Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This set whether to" & ChrW(13) & ChrW(10) & "move the feeder arm" &
        ChrW(13) & ChrW(10) & "Left or Right.")
        Me.ADRadioButton5.UseVisualStyleBackColor = True
        '
        'ADWireRight
        '
        Me.ADWireRight.AutoSize = True
        Me.ADWireRight.Checked = True
        Me.ADWireRight.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADWireRight.Location = New System.Drawing.Point(6, 19)
        Me.ADWireRight.Name = "ADWireRight"
        Me.ADWireRight.Size = New System.Drawing.Size(50, 17)
        Me.ADWireRight.TabIndex = 0
        Me.ADWireRight.TabStop = True
        Me.ADWireRight.Text = "Right"
        Me.ToolTip1.SetToolTip(Me.ADWireRight, "Wire Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This set whether to" & ChrW(13) & ChrW(10) & "move the feeder arm" &
        ChrW(13) & ChrW(10) & "Left or Right.")
        Me.ADWireRight.UseVisualStyleBackColor = True
        '
        'ADGroupBox26
        '
        Me.ADGroupBox26.BackColor = System.Drawing.Color.White
        Me.ADGroupBox26.Controls.Add(Me.ADRadioButton7)
        Me.ADGroupBox26.Controls.Add(Me.ADPauseCo)
        Me.ADGroupBox26.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox26.Location = New System.Drawing.Point(576, 101)
        Me.ADGroupBox26.Name = "ADGroupBox26"
        Me.ADGroupBox26.Size = New System.Drawing.Size(79, 61)
        Me.ADGroupBox26.TabIndex = 174
        Me.ADGroupBox26.TabStop = False
        Me.ADGroupBox26.Text = "End Pause"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox26, "End Pause" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "Pauses the software " &
        ChrW(13) & ChrW(10) & "and machine after the" & ChrW(13) & ChrW(10) & "command has completed" & ChrW(13) & ChrW(10) & "the amount of Winds.")
        '
        'ADRadioButton7
        '
        Me.ADRadioButton7.AutoSize = True
        Me.ADRadioButton7.Checked = True
        Me.ADRadioButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADRadioButton7.Location = New System.Drawing.Point(6, 38)
        Me.ADRadioButton7.Name = "ADRadioButton7"
        Me.ADRadioButton7.Size = New System.Drawing.Size(50, 17)
        Me.ADRadioButton7.TabIndex = 0
        Me.ADRadioButton7.TabStop = True
        Me.ADRadioButton7.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ADRadioButton7, "End Pause" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "Pauses the software " &
        ChrW(13) & ChrW(10) & "and machine after the" & ChrW(13) & ChrW(10) & "command has completed" & ChrW(13) & ChrW(10) & "the amount of Winds.")
        Me.ADRadioButton7.UseVisualStyleBackColor = True
        '
        'ADPauseCo
        '
        Me.ADPauseCo.AutoSize = True
        Me.ADPauseCo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADPauseCo.Location = New System.Drawing.Point(6, 19)
        Me.ADPauseCo.Name = "ADPauseCo"
        Me.ADPauseCo.Size = New System.Drawing.Size(47, 17)
        Me.ADPauseCo.TabIndex = 0
        Me.ADPauseCo.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ADPauseCo, "End Pause" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "Pauses the software " &
        ChrW(13) & ChrW(10) & "and machine after the" & ChrW(13) & ChrW(10) & "command has completed" & ChrW(13) & ChrW(10) & "the amount of Winds.")
        Me.ADPauseCo.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(386, 66)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(23, 13)
        Me.Label55.TabIndex = 72
        Me.Label55.Text = "mm"
        Me.ToolTip1.SetToolTip(Me.Label55, "This is the distance in mm" & ChrW(13) & ChrW(10) & "that the feeder will move" & ChrW(13) & ChrW(10) & "when either of the Jo" &
        "g buttons" & ChrW(13) & ChrW(10) & "are clicked.")
        '
        'ADTextBox39
        '
        Me.ADTextBox39.BackColor = System.Drawing.Color.PaleGreen
        Me.ADTextBox39.Location = New System.Drawing.Point(351, 59)
        Me.ADTextBox39.Name = "ADTextBox39"
        Me.ADTextBox39.ReadOnly = True
        Me.ADTextBox39.Size = New System.Drawing.Size(34, 20)
        Me.ADTextBox39.TabIndex = 0
        Me.ADTextBox39.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADTextBox39, "This is the distance in mm" & ChrW(13) & ChrW(10) & "that the feeder will move" & ChrW(13) & ChrW(10) & "when either of the Jo" &
        "g buttons" & ChrW(13) & ChrW(10) & "are clicked.")
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(264, 66)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(80, 13)
        Me.Label54.TabIndex = 73
        Me.Label54.Text = "Travel per click"
        Me.ToolTip1.SetToolTip(Me.Label54, "This is the distance in mm" & ChrW(13) & ChrW(10) & "that the feeder will move" & ChrW(13) & ChrW(10) & "when either of the Jo" &
        "g buttons" & ChrW(13) & ChrW(10) & "are clicked.")

        'ADGroupBox29
        Me.ADGroupBox29.BackColor = System.Drawing.Color.White
        Me.ADGroupBox29.Controls.Add(Me.ADWinds2)
        Me.ADGroupBox29.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox29.Location = New System.Drawing.Point(674, 34)
        Me.ADGroupBox29.Name = "ADGroupBox29"
        Me.ADGroupBox29.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox29.TabIndex = 171
        Me.ADGroupBox29.TabStop = False
        Me.ADGroupBox29.Text = "Winds"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox29, resources.GetString("ADGroupBox29.ToolTip"))

        'ADWinds2
        '
        Me.ADWinds2.BackColor = System.Drawing.Color.PaleGreen
        Me.ADWinds2.Location = New System.Drawing.Point(6, 25)
        Me.ADWinds2.Name = "ADWinds2"
        Me.ADWinds2.Size = New System.Drawing.Size(77, 20)
        Me.ADWinds2.TabIndex = 0
        Me.ADWinds2.TabStop = False
        Me.ADWinds2.Text = "100"
        Me.ToolTip1.SetToolTip(Me.ADWinds2, resources.GetString("ADWinds2.ToolTip"))
        '
        'ADButton7
        '
        Me.ADButton7.BackColor = System.Drawing.SystemColors.Control
        Me.ADButton7.ForeColor = System.Drawing.Color.Black
        Me.ADButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADButton7.Location = New System.Drawing.Point(774, 171)
        Me.ADButton7.Name = "ADButton7"
        Me.ADButton7.Size = New System.Drawing.Size(90, 23)
        Me.ADButton7.TabIndex = 168
        Me.ADButton7.TabStop = False
        Me.ADButton7.Text = "Add Command"
        Me.ToolTip1.SetToolTip(Me.ADButton7, "Add Command" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Clicking this button" & ChrW(13) & ChrW(10) & "will add the command" &
        ChrW(13) & ChrW(10) & "with the settings above" & ChrW(13) & ChrW(10) & "to the script window.")
        Me.ADButton7.UseVisualStyleBackColor = False
        '
        'ADGroupBox25
        '
        Me.ADGroupBox25.BackColor = System.Drawing.Color.White
        Me.ADGroupBox25.Controls.Add(Me.Label67)
        Me.ADGroupBox25.Controls.Add(Me.ADcalculatedspeed)
        Me.ADGroupBox25.Controls.Add(Me.Label110)
        Me.ADGroupBox25.Controls.Add(Me.ADSpeedco)
        Me.ADGroupBox25.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox25.Location = New System.Drawing.Point(662, 101)
        Me.ADGroupBox25.Name = "ADGroupBox25"
        Me.ADGroupBox25.Size = New System.Drawing.Size(104, 61)
        Me.ADGroupBox25.TabIndex = 175
        Me.ADGroupBox25.TabStop = False
        Me.ADGroupBox25.Text = "Speed RPM"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox25, "Speed" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This sets the speed" & ChrW(13) & ChrW(10) & "in Revolutions Per Minute" &
        ".")
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(6, 42)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 13)
        Me.Label67.TabIndex = 10
        Me.Label67.Text = "Calc"
        '
        'ADcalculatedspeed
        '
        Me.ADcalculatedspeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ADcalculatedspeed.Location = New System.Drawing.Point(56, 38)
        Me.ADcalculatedspeed.Name = "ADcalculatedspeed"
        Me.ADcalculatedspeed.Size = New System.Drawing.Size(43, 20)
        Me.ADcalculatedspeed.TabIndex = 0
        Me.ADcalculatedspeed.TabStop = False
        Me.ADcalculatedspeed.Text = "300"
        Me.ToolTip1.SetToolTip(Me.ADcalculatedspeed, resources.GetString("ADcalculatedspeed.ToolTip"))
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(6, 19)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(43, 13)
        Me.Label110.TabIndex = 7
        Me.Label110.Text = "Desired"
        '
        'ADSpeedco
        '
        Me.ADSpeedco.BackColor = System.Drawing.Color.PaleGreen
        Me.ADSpeedco.Location = New System.Drawing.Point(55, 14)
        Me.ADSpeedco.Name = "ADSpeedco"
        Me.ADSpeedco.Size = New System.Drawing.Size(43, 20)
        Me.ADSpeedco.TabIndex = 0
        Me.ADSpeedco.TabStop = False
        Me.ADSpeedco.Text = "300"
        Me.ToolTip1.SetToolTip(Me.ADSpeedco, "Speed" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This sets the speed" & ChrW(13) & ChrW(10) & "in Revolutions Per Minute" &
        ".")
        '
        'ADGroupBox27
        '
        Me.ADGroupBox27.BackColor = System.Drawing.Color.White
        Me.ADGroupBox27.Controls.Add(Me.ADStartramp)
        Me.ADGroupBox27.Controls.Add(Me.ADstartrampT)
        Me.ADGroupBox27.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox27.Location = New System.Drawing.Point(478, 34)
        Me.ADGroupBox27.Name = "ADGroupBox27"
        Me.ADGroupBox27.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox27.TabIndex = 173
        Me.ADGroupBox27.TabStop = False
        Me.ADGroupBox27.Text = "Start Ramp"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox27, "Start Ramp" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "will make the bobbin" &
        ChrW(13) & ChrW(10) & "motor gradually increase" & ChrW(13) & ChrW(10) & "in speed on startup.")
        '
        'ADStartramp
        '
        Me.ADStartramp.AutoSize = True
        Me.ADStartramp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADStartramp.Location = New System.Drawing.Point(6, 38)
        Me.ADStartramp.Name = "ADStartramp"
        Me.ADStartramp.Size = New System.Drawing.Size(50, 17)
        Me.ADStartramp.TabIndex = 0
        Me.ADStartramp.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ADStartramp, "Start Ramp" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "will make the bobbin" &
        ChrW(13) & ChrW(10) & "motor gradually increase" & ChrW(13) & ChrW(10) & "in speed on startup.")
        Me.ADStartramp.UseVisualStyleBackColor = True
        '
        'ADstartrampT
        '
        Me.ADstartrampT.AutoSize = True
        Me.ADstartrampT.Checked = True
        Me.ADstartrampT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADstartrampT.Location = New System.Drawing.Point(6, 19)
        Me.ADstartrampT.Name = "ADstartrampT"
        Me.ADstartrampT.Size = New System.Drawing.Size(47, 17)
        Me.ADstartrampT.TabIndex = 0
        Me.ADstartrampT.TabStop = True
        Me.ADstartrampT.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ADstartrampT, "Start Ramp" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "will make the bobbin" &
        ChrW(13) & ChrW(10) & "motor gradually increase" & ChrW(13) & ChrW(10) & "in speed on startup.")
        Me.ADstartrampT.UseVisualStyleBackColor = True
        '
        'ADGroupBox24
        '
        Me.ADGroupBox24.BackColor = System.Drawing.Color.White
        Me.ADGroupBox24.Controls.Add(Me.ADRadioButton10)
        Me.ADGroupBox24.Controls.Add(Me.ADFinishRampT)
        Me.ADGroupBox24.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox24.Location = New System.Drawing.Point(772, 101)
        Me.ADGroupBox24.Name = "ADGroupBox24"
        Me.ADGroupBox24.Size = New System.Drawing.Size(92, 61)
        Me.ADGroupBox24.TabIndex = 176
        Me.ADGroupBox24.TabStop = False
        Me.ADGroupBox24.Text = "Finish Ramp"
        Me.ToolTip1.SetToolTip(Me.ADGroupBox24, "Finish Ramp" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "will make the bobbi" &
        "n" & ChrW(13) & ChrW(10) & "motor gradually slow" & ChrW(13) & ChrW(10) & "in speed on finish.")
        '
        'ADRadioButton10
        '
        Me.ADRadioButton10.AutoSize = True
        Me.ADRadioButton10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADRadioButton10.Location = New System.Drawing.Point(6, 38)
        Me.ADRadioButton10.Name = "ADRadioButton10"
        Me.ADRadioButton10.Size = New System.Drawing.Size(50, 17)
        Me.ADRadioButton10.TabIndex = 0
        Me.ADRadioButton10.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ADRadioButton10, "Finish Ramp" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "will make the bobbi" &
        "n" & ChrW(13) & ChrW(10) & "motor gradually slow" & ChrW(13) & ChrW(10) & "in speed on finish.")
        Me.ADRadioButton10.UseVisualStyleBackColor = True
        '
        'ADFinishRampT
        '
        Me.ADFinishRampT.AutoSize = True
        Me.ADFinishRampT.Checked = True
        Me.ADFinishRampT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADFinishRampT.Location = New System.Drawing.Point(6, 19)
        Me.ADFinishRampT.Name = "ADFinishRampT"
        Me.ADFinishRampT.Size = New System.Drawing.Size(47, 17)
        Me.ADFinishRampT.TabIndex = 0
        Me.ADFinishRampT.TabStop = True
        Me.ADFinishRampT.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ADFinishRampT, "Finish Ramp" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "will make the bobbi" &
        "n" & ChrW(13) & ChrW(10) & "motor gradually slow" & ChrW(13) & ChrW(10) & "in speed on finish.")
        Me.ADFinishRampT.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(17, 12)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(134, 20)
        Me.Label52.TabIndex = 115
        Me.Label52.Text = "Winds Completed"
        Me.ToolTip1.SetToolTip(Me.Label52, "This counter shows the" & ChrW(13) & ChrW(10) & "total amount of winds" & ChrW(13) & ChrW(10) & "that have been completed.")
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(5, 70)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(146, 16)
        Me.Label51.TabIndex = 107
        Me.Label51.Text = "Commands Processed"
        Me.ToolTip1.SetToolTip(Me.Label51, "This counter shows the" & ChrW(13) & ChrW(10) & "total amount of commands" & ChrW(13) & ChrW(10) & "that have been processed" &
        ".")
        '
        'ADLabel8
        '
        Me.ADLabel8.AutoSize = True
        Me.ADLabel8.BackColor = System.Drawing.Color.Black
        Me.ADLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADLabel8.ForeColor = System.Drawing.Color.Lime
        Me.ADLabel8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADLabel8.Location = New System.Drawing.Point(12, 88)
        Me.ADLabel8.Name = "ADLabel8"
        Me.ADLabel8.Size = New System.Drawing.Size(110, 31)
        Me.ADLabel8.TabIndex = 106
        Me.ADLabel8.Text = "000000"
        Me.ToolTip1.SetToolTip(Me.ADLabel8, "This counter shows the" & ChrW(13) & ChrW(10) & "total amount of commands" & ChrW(13) & ChrW(10) & "that have been processed" &
        "." & ChrW(13) & ChrW(10))
        '
        'ADwindingsscript
        '
        Me.ADwindingsscript.AutoSize = True
        Me.ADwindingsscript.BackColor = System.Drawing.Color.Black
        Me.ADwindingsscript.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADwindingsscript.ForeColor = System.Drawing.Color.Lime
        Me.ADwindingsscript.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADwindingsscript.Location = New System.Drawing.Point(10, 33)
        Me.ADwindingsscript.Name = "ADwindingsscript"
        Me.ADwindingsscript.Size = New System.Drawing.Size(151, 31)
        Me.ADwindingsscript.TabIndex = 114
        Me.ADwindingsscript.Text = "00000.000"
        Me.ToolTip1.SetToolTip(Me.ADwindingsscript, "This counter shows the" & ChrW(13) & ChrW(10) & "total amount of winds" & ChrW(13) & ChrW(10) & "that have been completed.")
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(336, 12)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(44, 20)
        Me.Label48.TabIndex = 117
        Me.Label48.Text = "RPM"
        Me.ToolTip1.SetToolTip(Me.Label48, "This display shows" & ChrW(13) & ChrW(10) & "the speed that the" & ChrW(13) & ChrW(10) & "bobbin motor is" & ChrW(13) & ChrW(10) &
        "running.")
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(143, 83)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(78, 20)
        Me.Button14.TabIndex = 0
        Me.Button14.TabStop = False
        Me.Button14.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.Button14, "Clicking the Reset button" & ChrW(13) & ChrW(10) & "will reset the Feeder Posit" &
        "ion" & ChrW(13) & ChrW(10) & "counter to zero.")
        Me.Button14.UseVisualStyleBackColor = False
        '
        'ADRPMBOX
        '
        Me.ADRPMBOX.AutoSize = True
        Me.ADRPMBOX.BackColor = System.Drawing.Color.Black
        Me.ADRPMBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADRPMBOX.ForeColor = System.Drawing.Color.Lime
        Me.ADRPMBOX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADRPMBOX.Location = New System.Drawing.Point(320, 33)
        Me.ADRPMBOX.Name = "ADRPMBOX"
        Me.ADRPMBOX.Size = New System.Drawing.Size(78, 31)
        Me.ADRPMBOX.TabIndex = 116
        Me.ADRPMBOX.Text = "0000"
        Me.ToolTip1.SetToolTip(Me.ADRPMBOX, "This display shows" & ChrW(13) & ChrW(10) & "the speed that the" & ChrW(13) & ChrW(10) & "bobbin motor is" & ChrW(13) & ChrW(10) &
        "running.")
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(143, 105)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(78, 20)
        Me.Button8.TabIndex = 0
        Me.Button8.TabStop = False
        Me.Button8.Text = "Goto Zero"
        Me.ToolTip1.SetToolTip(Me.Button8, "Clicking the Goto Zero button" & ChrW(13) & ChrW(10) & "will move the feeder unti" &
        "l" & ChrW(13) & ChrW(10) & "it reaches the zero position" & ChrW(13) & ChrW(10) & "based on where the current" & ChrW(13) & ChrW(10) & "fee" &
        "der position currently is." & ChrW(13) & ChrW(10))
        Me.Button8.UseVisualStyleBackColor = False
        '
        'ADreturntozero
        '
        Me.ADreturntozero.AutoSize = True
        Me.ADreturntozero.BackColor = System.Drawing.Color.Transparent
        Me.ADreturntozero.Location = New System.Drawing.Point(233, 106)
        Me.ADreturntozero.Name = "ADreturntozero"
        Me.ADreturntozero.Size = New System.Drawing.Size(140, 17)
        Me.ADreturntozero.TabIndex = 0
        Me.ADreturntozero.TabStop = False
        Me.ADreturntozero.Text = "Return to Zero on Finish"
        Me.ToolTip1.SetToolTip(Me.ADreturntozero, "Return to Zero on Finish" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Checking this box will make" & ChrW(13) & ChrW(10) & "the fe" &
        "eder return to zero" & ChrW(13) & ChrW(10) & "position when it has completed" & ChrW(13) & ChrW(10) & "winding the bobbin." & ChrW(13) & ChrW(10))
        Me.ADreturntozero.UseVisualStyleBackColor = False
        '
        'ADmsover
        '
        Me.ADmsover.AutoSize = True
        Me.ADmsover.BackColor = System.Drawing.Color.Transparent
        Me.ADmsover.Location = New System.Drawing.Point(232, 76)
        Me.ADmsover.Name = "ADmsover"
        Me.ADmsover.Size = New System.Drawing.Size(138, 17)
        Me.ADmsover.TabIndex = 0
        Me.ADmsover.TabStop = False
        Me.ADmsover.Text = "Manual Speed Override"
        Me.ToolTip1.SetToolTip(Me.ADmsover, resources.GetString("ADmsover.ToolTip"))
        Me.ADmsover.UseVisualStyleBackColor = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.White
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(612, 175)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(156, 15)
        Me.Label109.TabIndex = 177
        Me.Label109.Text = "Add Winding Command"
        Me.ToolTip1.SetToolTip(Me.Label109, "Add Command" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Clicking this button" & ChrW(13) & ChrW(10) & "will add the command" &
        ChrW(13) & ChrW(10) & "with the settings above" & ChrW(13) & ChrW(10) & "to the script window.")

        'ScriptWindow
        '
        Me.ScriptWindow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ScriptWindow.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ScriptWindow.Location = New System.Drawing.Point(23, 29)
        Me.ScriptWindow.Name = "ScriptWindow"
        Me.ScriptWindow.Size = New System.Drawing.Size(408, 187)
        Me.ScriptWindow.TabIndex = 0
        Me.ScriptWindow.TabStop = False
        Me.ScriptWindow.Text = ""
        Me.ToolTip1.SetToolTip(Me.ScriptWindow, "Script Window" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This is where your sc" &
        "ript will appear as you add commands." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Then when click the Start button it will" &
        " take each command" & ChrW(13) & ChrW(10) & "in the script and execute the sett" &
        "ings in that command." & ChrW(13) & ChrW(10))
        Me.ScriptWindow.WordWrap = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Red
        Me.TextBox11.Location = New System.Drawing.Point(712, 503)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(64, 20)
        Me.TextBox11.TabIndex = 0
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "Un-Plugged"
        Me.ToolTip1.SetToolTip(Me.TextBox11, "Shows if the Coil Winder" & ChrW(13) & ChrW(10) & "is connected to the computer")
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(700, 487)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(86, 13)
        Me.Label46.TabIndex = 156
        Me.Label46.Text = "Hardware Status"
        Me.ToolTip1.SetToolTip(Me.Label46, "Shows if the Coil Winder" & ChrW(13) & ChrW(10) & "is connected to the computer")
        '
        'ADclearwindow
        '
        Me.ADclearwindow.BackColor = System.Drawing.SystemColors.Control
        Me.ADclearwindow.ForeColor = System.Drawing.Color.Black
        Me.ADclearwindow.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADclearwindow.Location = New System.Drawing.Point(23, 221)
        Me.ADclearwindow.Name = "ADclearwindow"
        Me.ADclearwindow.Size = New System.Drawing.Size(90, 30)
        Me.ADclearwindow.TabIndex = 0
        Me.ADclearwindow.TabStop = False
        Me.ADclearwindow.Text = "Clear Window"
        Me.ToolTip1.SetToolTip(Me.ADclearwindow, "Clear Window" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Clicking this button wil" &
        "l" & ChrW(13) & ChrW(10) & "clear down the Script Window." & ChrW(13) & ChrW(10))
        Me.ADclearwindow.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(799, 503)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(34, 13)
        Me.Label44.TabIndex = 159
        Me.Label44.Text = "Reply"
        Me.ToolTip1.SetToolTip(Me.Label44, "Reply comms back from" & ChrW(13) & ChrW(10) & "interface.")
        '
        'replyback
        '
        Me.replyback.AutoSize = True
        Me.replyback.BackColor = System.Drawing.Color.White
        Me.replyback.ForeColor = System.Drawing.Color.Red
        Me.replyback.Location = New System.Drawing.Point(839, 503)
        Me.replyback.Name = "replyback"
        Me.replyback.Size = New System.Drawing.Size(13, 13)
        Me.replyback.TabIndex = 164
        Me.replyback.Text = "--"
        Me.ToolTip1.SetToolTip(Me.replyback, "Reply comms back from" & ChrW(13) & ChrW(10) & "interface.")
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(20, 11)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(76, 13)
        Me.Label123.TabIndex = 187
        Me.Label123.Text = "Script Window"
        Me.ToolTip1.SetToolTip(Me.Label123, "Script Window" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This is where your sc" &
        "ript will appear as you add commands." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Then when click the Start button it will" &
        " take each command" & ChrW(13) & ChrW(10) & "in the script and execute the sett" &
        "ings in that command.")
        '
        'ADSaveScript
        '
        Me.ADSaveScript.BackColor = System.Drawing.SystemColors.Control
        Me.ADSaveScript.ForeColor = System.Drawing.Color.Black
        Me.ADSaveScript.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADSaveScript.Location = New System.Drawing.Point(235, 221)
        Me.ADSaveScript.Name = "ADSaveScript"
        Me.ADSaveScript.Size = New System.Drawing.Size(90, 30)
        Me.ADSaveScript.TabIndex = 0
        Me.ADSaveScript.TabStop = False
        Me.ADSaveScript.Text = "Save Script"
        Me.ToolTip1.SetToolTip(Me.ADSaveScript, "Save Script" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Clicking on this butto" &
        "n" & ChrW(13) & ChrW(10) & "will bring up file manager" & ChrW(13) & ChrW(10) & "and allow you to save the" & ChrW(13) & ChrW(10) & "scri" &
        "pt that is currently in the" & ChrW(13) & ChrW(10) & "script window.")
        Me.ADSaveScript.UseVisualStyleBackColor = False
        '
        'ADLoadScript
        '
        Me.ADLoadScript.BackColor = System.Drawing.SystemColors.Control
        Me.ADLoadScript.ForeColor = System.Drawing.Color.Black
        Me.ADLoadScript.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADLoadScript.Location = New System.Drawing.Point(129, 221)
        Me.ADLoadScript.Name = "ADLoadScript"
        Me.ADLoadScript.Size = New System.Drawing.Size(90, 30)
        Me.ADLoadScript.TabIndex = 0
        Me.ADLoadScript.TabStop = False
        Me.ADLoadScript.Text = "Load Script"
        Me.ToolTip1.SetToolTip(Me.ADLoadScript, "Load Script" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Clicking on this butto" &
        "n" & ChrW(13) & ChrW(10) & "will bring up file manager" & ChrW(13) & ChrW(10) & "and allow you to load a" & ChrW(13) & ChrW(10) & "scri" &
        "pt file that was previously " & ChrW(13) & ChrW(10) & "saved.")
        Me.ADLoadScript.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.ADincrements)
        Me.GroupBox5.Controls.Add(Me.ADramppause)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(472, 398)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(178, 59)
        Me.GroupBox5.TabIndex = 188
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ramping Configuration"
        Me.ToolTip1.SetToolTip(Me.GroupBox5, "Ramping Configuration" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "These two options control" & ChrW(13) & ChrW(10) & "the veloc" &
        "ity and acceleration" & ChrW(13) & ChrW(10) & "of the Start and Finish ramping" & ChrW(13) & ChrW(10) & "of the motors." & ChrW(13) & ChrW(10))
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(21, 39)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 13)
        Me.Label35.TabIndex = 142
        Me.Label35.Text = "Steps"
        Me.ToolTip1.SetToolTip(Me.Label35, "Ramping Configuration" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "These two options control" & ChrW(13) & ChrW(10) & "the veloc" &
        "ity and acceleration" & ChrW(13) & ChrW(10) & "of the Start and Finish ramping" & ChrW(13) & ChrW(10) & "of the motors." & ChrW(13) & ChrW(10))
        '
        'ADincrements
        '
        Me.ADincrements.BackColor = System.Drawing.Color.White
        Me.ADincrements.Location = New System.Drawing.Point(61, 34)
        Me.ADincrements.Name = "ADincrements"
        Me.ADincrements.ReadOnly = True
        Me.ADincrements.Size = New System.Drawing.Size(31, 20)
        Me.ADincrements.TabIndex = 0
        Me.ADincrements.TabStop = False
        Me.ADincrements.Text = "100"
        Me.ToolTip1.SetToolTip(Me.ADincrements, "Ramping Configuration" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "These two options control" & ChrW(13) & ChrW(10) & "the veloc" &
        "ity and acceleration" & ChrW(13) & ChrW(10) & "of the Start and Finish ramping" & ChrW(13) & ChrW(10) & "of the motors." & ChrW(13) & ChrW(10))
        '
        'ADramppause
        '
        Me.ADramppause.BackColor = System.Drawing.Color.White
        Me.ADramppause.Location = New System.Drawing.Point(61, 14)
        Me.ADramppause.Name = "ADramppause"
        Me.ADramppause.ReadOnly = True
        Me.ADramppause.Size = New System.Drawing.Size(31, 20)
        Me.ADramppause.TabIndex = 0
        Me.ADramppause.TabStop = False
        Me.ADramppause.Text = "10"
        Me.ToolTip1.SetToolTip(Me.ADramppause, "Ramping Configuration" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "These two options control" & ChrW(13) & ChrW(10) & "the veloc" &
        "ity and acceleration" & ChrW(13) & ChrW(10) & "of the Start and Finish ramping" & ChrW(13) & ChrW(10) & "of the motors." & ChrW(13) & ChrW(10))
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(19, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(37, 13)
        Me.Label42.TabIndex = 154
        Me.Label42.Text = "Pause"
        Me.ToolTip1.SetToolTip(Me.Label42, "Ramping Configuration" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "These two options control" & ChrW(13) & ChrW(10) & "the veloc" &
        "ity and acceleration" & ChrW(13) & ChrW(10) & "of the Start and Finish ramping" & ChrW(13) & ChrW(10) & "of the motors." & ChrW(13) & ChrW(10))
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ADButton11)
        Me.GroupBox1.Controls.Add(Me.ADButton9)
        Me.GroupBox1.Controls.Add(Me.ADComboBox1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(662, 398)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(202, 76)
        Me.GroupBox1.TabIndex = 190
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Load/Save Settings"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Load and Save Settings." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This saves all the command op" &
        "tions above" & ChrW(13) & ChrW(10) & "against a name you wish to call it." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This does not s" &
        "ave any data in the Script Window." & ChrW(13) & ChrW(10))
        '
        'ADButton11
        '
        Me.ADButton11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ADButton11.ForeColor = System.Drawing.Color.Black
        Me.ADButton11.Location = New System.Drawing.Point(105, 47)
        Me.ADButton11.Name = "ADButton11"
        Me.ADButton11.Size = New System.Drawing.Size(55, 22)
        Me.ADButton11.TabIndex = 0
        Me.ADButton11.TabStop = False
        Me.ADButton11.Text = "Remove"
        Me.ToolTip1.SetToolTip(Me.ADButton11, "Remove" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This will remove a previo" &
        "usly" & ChrW(13) & ChrW(10) & "saved settings as named.")
        Me.ADButton11.UseVisualStyleBackColor = False
        '
        'ADButton9
        '
        Me.ADButton9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ADButton9.ForeColor = System.Drawing.Color.Black
        Me.ADButton9.Location = New System.Drawing.Point(41, 47)
        Me.ADButton9.Name = "ADButton9"
        Me.ADButton9.Size = New System.Drawing.Size(55, 22)
        Me.ADButton9.TabIndex = 0
        Me.ADButton9.TabStop = False
        Me.ADButton9.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.ADButton9, "Save" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This saves all the command o" &
        "ptions above" & ChrW(13) & ChrW(10) & "against a name you wish to call it." & ChrW(13) & ChrW(10))
        Me.ADButton9.UseVisualStyleBackColor = False
        '
        'ADComboBox1
        '
        Me.ADComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ADComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADComboBox1.FormattingEnabled = True
        Me.ADComboBox1.Location = New System.Drawing.Point(9, 22)
        Me.ADComboBox1.Name = "ADComboBox1"
        Me.ADComboBox1.Size = New System.Drawing.Size(185, 21)
        Me.ADComboBox1.TabIndex = 0
        Me.ADComboBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADComboBox1, "This drop down box" & ChrW(13) & ChrW(10) & "allows you to choose the" & ChrW(13) & ChrW(10) & "s" &
        "ettings that have been" & ChrW(13) & ChrW(10) & "previously saved." & ChrW(13) & ChrW(10))
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.White
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(725, 362)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(141, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "Disable Hover Help Tips"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "If it gets annoying having" & ChrW(13) & ChrW(10) & "the Hover Tips popping up" & ChrW(13) & ChrW(10) & "then ti" &
        "ck this box to disable" & ChrW(13) & ChrW(10) & "them.")
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.ADUseHoming)
        Me.GroupBox9.Controls.Add(Me.ADOffsetMM)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Location = New System.Drawing.Point(472, 462)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(178, 59)
        Me.GroupBox9.TabIndex = 194
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Homing Configuration"
        Me.ToolTip1.SetToolTip(Me.GroupBox9, resources.GetString("GroupBox9.ToolTip"))
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(85, 37)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(23, 13)
        Me.Label59.TabIndex = 170
        Me.Label59.Text = "mm"
        Me.ToolTip1.SetToolTip(Me.Label59, "If Use Homing is enabled" & ChrW(13) & ChrW(10) & "then the distance entered" & ChrW(13) & ChrW(10) & "into the Offset box is the" & ChrW(13) & ChrW(10) & "di" &
        "stance it will travel once it" & ChrW(13) & ChrW(10) & "has reached the limit switch.")
        '
        'ADUseHoming
        '
        Me.ADUseHoming.AutoSize = True
        Me.ADUseHoming.BackColor = System.Drawing.Color.Transparent
        Me.ADUseHoming.Location = New System.Drawing.Point(7, 17)
        Me.ADUseHoming.Name = "ADUseHoming"
        Me.ADUseHoming.Size = New System.Drawing.Size(155, 17)
        Me.ADUseHoming.TabIndex = 0
        Me.ADUseHoming.TabStop = False
        Me.ADUseHoming.Text = "Use Homing Offset on Start"
        Me.ToolTip1.SetToolTip(Me.ADUseHoming, "This enables the homing feature" & ChrW(13) & ChrW(10) & "and will only run once before the" & ChrW(13) & ChrW(10) & "script begins." & ChrW(13) & ChrW(10) &
                ChrW(13) & ChrW(10))
        Me.ADUseHoming.UseVisualStyleBackColor = False
        '
        'ADOffsetMM
        '
        Me.ADOffsetMM.BackColor = System.Drawing.Color.PaleGreen
        Me.ADOffsetMM.Location = New System.Drawing.Point(48, 34)
        Me.ADOffsetMM.Name = "ADOffsetMM"
        Me.ADOffsetMM.ReadOnly = True
        Me.ADOffsetMM.Size = New System.Drawing.Size(31, 20)
        Me.ADOffsetMM.TabIndex = 0
        Me.ADOffsetMM.TabStop = False
        Me.ADOffsetMM.Text = "22"
        Me.ToolTip1.SetToolTip(Me.ADOffsetMM, "If Use Homing is enabled" & ChrW(13) & ChrW(10) & "then the distance entered" & ChrW(13) & ChrW(10) & "into the Offset box is the" & ChrW(13) & ChrW(10) & "di" &
        "stance it will travel once it" & ChrW(13) & ChrW(10) & "has reached the limit switch.")
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(11, 37)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(35, 13)
        Me.Label60.TabIndex = 169
        Me.Label60.Text = "Offset"
        Me.ToolTip1.SetToolTip(Me.Label60, "If Use Homing is enabled" & ChrW(13) & ChrW(10) & "then the distance entered" & ChrW(13) & ChrW(10) & "into the Offset bo" &
        "x is the" & ChrW(13) & ChrW(10) & "distance it will travel once it" & ChrW(13) & ChrW(10) & "has reached the limit switch." & ChrW(13) & ChrW(10))
        '
        'analyse
        '
        Me.analyse.BackColor = System.Drawing.SystemColors.Control
        Me.analyse.ForeColor = System.Drawing.Color.Black
        Me.analyse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.analyse.Location = New System.Drawing.Point(341, 221)
        Me.analyse.Name = "analyse"
        Me.analyse.Size = New System.Drawing.Size(90, 30)
        Me.analyse.TabIndex = 0
        Me.analyse.TabStop = False
        Me.analyse.Text = "Analyse Script"
        Me.ToolTip1.SetToolTip(Me.analyse, "Analyse Script" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This will run throu" &
        "gh the commands" & ChrW(13) & ChrW(10) & "in the Script engine and give a simpl" &
        "e" & ChrW(13) & ChrW(10) & "output report." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "The commands will not be sent to" &
        " the machine." & ChrW(13) & ChrW(10))
        Me.analyse.UseVisualStyleBackColor = False
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.White
        Me.GroupBox18.Controls.Add(Me.ASADwiresize2)
        Me.GroupBox18.Controls.Add(Me.Label62)
        Me.GroupBox18.ForeColor = System.Drawing.Color.Black
        Me.GroupBox18.Location = New System.Drawing.Point(576, 198)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox18.TabIndex = 199
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Feeder Movement"
        Me.ToolTip1.SetToolTip(Me.GroupBox18, resources.GetString("GroupBox18.ToolTip"))
        '
        'ASADwiresize2
        '
        Me.ASADwiresize2.BackColor = System.Drawing.Color.PaleGreen
        Me.ASADwiresize2.Location = New System.Drawing.Point(6, 25)
        Me.ASADwiresize2.Name = "ASADwiresize2"
        Me.ASADwiresize2.Size = New System.Drawing.Size(78, 20)
        Me.ASADwiresize2.TabIndex = 0
        Me.ASADwiresize2.TabStop = False
        Me.ASADwiresize2.Text = "000.1000"
        Me.ToolTip1.SetToolTip(Me.ASADwiresize2, "Feeder Movement" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This is the amount " &
        "in mm that" & ChrW(13) & ChrW(10) & "you want the feeder arm to move" & ChrW(13) & ChrW(10) & "for every degree that is set in the" & ChrW(13) & ChrW(10) &
        "Bobbin Degrees option.")
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(61, 45)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(23, 13)
        Me.Label62.TabIndex = 4
        Me.Label62.Text = "mm"
        Me.ToolTip1.SetToolTip(Me.Label62, resources.GetString("Label62.ToolTip"))

        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.White
        Me.GroupBox17.Controls.Add(Me.ASADDIRCCW)
        Me.GroupBox17.Controls.Add(Me.ASADDIRCW)
        Me.GroupBox17.ForeColor = System.Drawing.Color.Black
        Me.GroupBox17.Location = New System.Drawing.Point(772, 198)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox17.TabIndex = 198
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Bob Direction"
        Me.ToolTip1.SetToolTip(Me.GroupBox17, "Bobbin Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This sets the direction" & ChrW(13) & ChrW(10) & "of the Bobbin " &
        "Motor")
        '
        'ASADDIRCCW
        '
        Me.ASADDIRCCW.AutoSize = True
        Me.ASADDIRCCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADDIRCCW.Location = New System.Drawing.Point(6, 38)
        Me.ASADDIRCCW.Name = "ASADDIRCCW"
        Me.ASADDIRCCW.Size = New System.Drawing.Size(65, 17)
        Me.ASADDIRCCW.TabIndex = 0
        Me.ASADDIRCCW.Text = "Reverse"
        Me.ToolTip1.SetToolTip(Me.ASADDIRCCW, "Bobbin Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This sets the direction" & ChrW(13) & ChrW(10) & "of the Bobbin " &
        "Motor")
        Me.ASADDIRCCW.UseVisualStyleBackColor = True
        '
        'ASADDIRCW
        '
        Me.ASADDIRCW.AutoSize = True
        Me.ASADDIRCW.Checked = True
        Me.ASADDIRCW.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADDIRCW.Location = New System.Drawing.Point(6, 19)
        Me.ASADDIRCW.Name = "ASADDIRCW"
        Me.ASADDIRCW.Size = New System.Drawing.Size(63, 17)
        Me.ASADDIRCW.TabIndex = 0
        Me.ASADDIRCW.TabStop = True
        Me.ASADDIRCW.Text = "Forward"
        Me.ToolTip1.SetToolTip(Me.ASADDIRCW, "Bobbin Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This sets the direction" & ChrW(13) & ChrW(10) & "of the Bobbin " &
        "Motor")
        Me.ASADDIRCW.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.White
        Me.GroupBox16.Controls.Add(Me.ASADRadioButton5)
        Me.GroupBox16.Controls.Add(Me.ASADWireRight)
        Me.GroupBox16.ForeColor = System.Drawing.Color.Black
        Me.GroupBox16.Location = New System.Drawing.Point(478, 265)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox16.TabIndex = 201
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Wire Direction"
        Me.ToolTip1.SetToolTip(Me.GroupBox16, "Wire Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This set whether to" & ChrW(13) & ChrW(10) & "move the feeder arm" &
        ChrW(13) & ChrW(10) & "Left or Right." & ChrW(13) & ChrW(10))
        '
        'ASADRadioButton5
        '
        Me.ASADRadioButton5.AutoSize = True
        Me.ASADRadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADRadioButton5.Location = New System.Drawing.Point(6, 38)
        Me.ASADRadioButton5.Name = "ASADRadioButton5"
        Me.ASADRadioButton5.Size = New System.Drawing.Size(43, 17)
        Me.ASADRadioButton5.TabIndex = 0
        Me.ASADRadioButton5.Text = "Left"
        Me.ToolTip1.SetToolTip(Me.ASADRadioButton5, "Wire Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This set whether to" & ChrW(13) & ChrW(10) & "move the feeder arm" &
        ChrW(13) & ChrW(10) & "Left or Right.")
        Me.ASADRadioButton5.UseVisualStyleBackColor = True
        '
        'ASADWireRight
        '
        Me.ASADWireRight.AutoSize = True
        Me.ASADWireRight.Checked = True
        Me.ASADWireRight.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADWireRight.Location = New System.Drawing.Point(6, 19)
        Me.ASADWireRight.Name = "ASADWireRight"
        Me.ASADWireRight.Size = New System.Drawing.Size(50, 17)
        Me.ASADWireRight.TabIndex = 0
        Me.ASADWireRight.TabStop = True
        Me.ASADWireRight.Text = "Right"
        Me.ToolTip1.SetToolTip(Me.ASADWireRight, "Wire Direction" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This set whether to" & ChrW(13) & ChrW(10) & "move the feeder arm" &
        ChrW(13) & ChrW(10) & "Left or Right.")
        Me.ASADWireRight.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.White
        Me.GroupBox15.Controls.Add(Me.ASADRadioButton7)
        Me.GroupBox15.Controls.Add(Me.ASADPauseCo)
        Me.GroupBox15.ForeColor = System.Drawing.Color.Black
        Me.GroupBox15.Location = New System.Drawing.Point(576, 265)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox15.TabIndex = 203
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "End Pause"
        Me.ToolTip1.SetToolTip(Me.GroupBox15, "End Pause" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "Pauses the software " &
        ChrW(13) & ChrW(10) & "and machine after the" & ChrW(13) & ChrW(10) & "command has completed.")
        '
        'ASADRadioButton7
        '
        Me.ASADRadioButton7.AutoSize = True
        Me.ASADRadioButton7.Checked = True
        Me.ASADRadioButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADRadioButton7.Location = New System.Drawing.Point(6, 38)
        Me.ASADRadioButton7.Name = "ASADRadioButton7"
        Me.ASADRadioButton7.Size = New System.Drawing.Size(50, 17)
        Me.ASADRadioButton7.TabIndex = 0
        Me.ASADRadioButton7.TabStop = True
        Me.ASADRadioButton7.Text = "False"
        Me.ToolTip1.SetToolTip(Me.ASADRadioButton7, "End Pause" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "Pauses the software " &
        ChrW(13) & ChrW(10) & "and machine after the" & ChrW(13) & ChrW(10) & "command has completed" & ChrW(13) & ChrW(10) & "the amount of Winds.")
        Me.ASADRadioButton7.UseVisualStyleBackColor = True
        '
        'ASADPauseCo
        '
        Me.ASADPauseCo.AutoSize = True
        Me.ASADPauseCo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ASADPauseCo.Location = New System.Drawing.Point(6, 19)
        Me.ASADPauseCo.Name = "ASADPauseCo"
        Me.ASADPauseCo.Size = New System.Drawing.Size(47, 17)
        Me.ASADPauseCo.TabIndex = 0
        Me.ASADPauseCo.Text = "True"
        Me.ToolTip1.SetToolTip(Me.ASADPauseCo, "End Pause" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Setting this to True" & ChrW(13) & ChrW(10) & "Pauses the software " &
        ChrW(13) & ChrW(10) & "and machine after the" & ChrW(13) & ChrW(10) & "command has completed" & ChrW(13) & ChrW(10) & "the amount of Winds.")
        Me.ASADPauseCo.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.White
        Me.GroupBox14.Controls.Add(Me.ASBobbindegree2)
        Me.GroupBox14.Controls.Add(Me.Button17)
        Me.GroupBox14.Controls.Add(Me.Button16)
        Me.GroupBox14.Controls.Add(Me.Label64)
        Me.GroupBox14.ForeColor = System.Drawing.Color.Black
        Me.GroupBox14.Location = New System.Drawing.Point(674, 198)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(92, 61)
        Me.GroupBox14.TabIndex = 200
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Bobbin Degrees"
        Me.ToolTip1.SetToolTip(Me.GroupBox14, resources.GetString("GroupBox14.ToolTip"))
        '
        'ASBobbindegree2
        '
        Me.ASBobbindegree2.BackColor = System.Drawing.Color.PaleGreen
        Me.ASBobbindegree2.Location = New System.Drawing.Point(9, 26)
        Me.ASBobbindegree2.Name = "ASBobbindegree2"
        Me.ASBobbindegree2.Size = New System.Drawing.Size(39, 20)
        Me.ASBobbindegree2.TabIndex = 10
        Me.ASBobbindegree2.Text = "45"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.Image = My.Resources.Resources.degreeMinus
        Me.Button17.Location = New System.Drawing.Point(59, 34)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(22, 22)
        Me.Button17.TabIndex = 0
        Me.Button17.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button17, "This decreases the" & ChrW(13) & ChrW(10) & "Bobbin Degrees by" & ChrW(13) & ChrW(10) & "3.6 Degree when clicked." & ChrW(13) & ChrW(10))
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Image = My.Resources.Resources.degreeplus
        Me.Button16.Location = New System.Drawing.Point(59, 10)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(22, 22)
        Me.Button16.TabIndex = 0
        Me.Button16.TabStop = False
    End Sub

    ''' <summary>
    ''' Moves the selected script text to the clipboard, removing it from the script window.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Me.ScriptWindow.Cut()
    End Sub

    ''' <summary>
    ''' Copies the selected script text to the clipboard and leaves the script unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.ScriptWindow.Copy()
    End Sub

    ''' <summary>
    ''' Inserts clipboard contents at the caret, replacing any selected script text.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Me.ScriptWindow.Paste()
    End Sub

End Class
