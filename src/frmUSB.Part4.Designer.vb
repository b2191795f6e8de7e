Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        '
        'ToolTip2
        '
        Me.ToolTip2.SetToolTip(Me.GBTotalWinds, "Total Windings" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This is the total amount" & ChrW(13) & ChrW(10) & "of winds you need over the " & ChrW(13) & ChrW(10) & "complete coil." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Total Layers will be auto calculated based" & ChrW(13) & ChrW(10) & "on this setting along with the wire size and" & ChrW(13) & ChrW(10) & "Bobbin Width." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10))
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(419, 183)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 20)
        Me.Label40.TabIndex = 128
        Me.Label40.Text = "mm"
        Me.ToolTip2.SetToolTip(Me.Label40, "Wire Size" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This is the thickness of your wire " & ChrW(13) & ChrW(10) & "or the pitch you wish the feeder" & ChrW(13) & ChrW(10) & "arm to move each wind." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Layers will be auto calculated based" & ChrW(13) & ChrW(10) & "on this setting and the bobbin width." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10))
        '
        'GBBobbinHeight
        '
        Me.GBBobbinHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBBobbinHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBBobbinHeight.Location = New System.Drawing.Point(348, 62)
        Me.GBBobbinHeight.Name = "GBBobbinHeight"
        Me.GBBobbinHeight.ReadOnly = True
        Me.GBBobbinHeight.Size = New System.Drawing.Size(54, 26)
        Me.GBBobbinHeight.TabIndex = 0
        Me.GBBobbinHeight.TabStop = False
        Me.GBBobbinHeight.Text = "10"
        Me.ToolTip2.SetToolTip(Me.GBBobbinHeight, "Bobbin Width" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This is the width of the bobbin" & ChrW(13) & ChrW(10) & "core you wish to wind across." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Layers will be auto calculated based" & ChrW(13) & ChrW(10) & "on this setting and the wire size." & ChrW(13) & ChrW(10))
        '
        'Bwire
        '
        Me.Bwire.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bwire.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bwire.Location = New System.Drawing.Point(348, 181)
        Me.Bwire.Name = "Bwire"
        Me.Bwire.ReadOnly = True
        Me.Bwire.Size = New System.Drawing.Size(66, 26)
        Me.Bwire.TabIndex = 0
        Me.Bwire.TabStop = False
        Me.Bwire.Text = "0.1"
        Me.ToolTip2.SetToolTip(Me.Bwire, "Wire Size" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This is the thickness of your wire " & ChrW(13) & ChrW(10) & "or the pitch you wish the feeder" & ChrW(13) & ChrW(10) & "arm to move each wind." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Layers will be auto calculated based" & ChrW(13) & ChrW(10) & "on this setting and the bobbin width." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10))
        '
        'EnterTotalWindsLabel
        '
        Me.EnterTotalWindsLabel.AutoSize = True
        Me.EnterTotalWindsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnterTotalWindsLabel.Location = New System.Drawing.Point(324, 98)
        Me.EnterTotalWindsLabel.Name = "EnterTotalWindsLabel"
        Me.EnterTotalWindsLabel.Size = New System.Drawing.Size(174, 16)
        Me.EnterTotalWindsLabel.TabIndex = 170
        Me.EnterTotalWindsLabel.Text = "(2) Enter Total Windings"
        Me.ToolTip2.SetToolTip(Me.EnterTotalWindsLabel, "Total Windings" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This is the total amount" & ChrW(13) & ChrW(10) & "of winds you need over the " & ChrW(13) & ChrW(10) & "complete coil." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Total Layers will be auto calculated based" & ChrW(13) & ChrW(10) & "on this setting along with the wire size and" & ChrW(13) & ChrW(10) & "Bobbin Width.")
        '
        'EnterBobbinWidthLabel
        '
        Me.EnterBobbinWidthLabel.AutoSize = True
        Me.EnterBobbinWidthLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnterBobbinWidthLabel.Location = New System.Drawing.Point(324, 43)
        Me.EnterBobbinWidthLabel.Name = "EnterBobbinWidthLabel"
        Me.EnterBobbinWidthLabel.Size = New System.Drawing.Size(162, 16)
        Me.EnterBobbinWidthLabel.TabIndex = 174
        Me.EnterBobbinWidthLabel.Text = "(1) Enter Bobbin Width"
        Me.ToolTip2.SetToolTip(Me.EnterBobbinWidthLabel, "Bobbin Width" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This is the width of the bobbin" & ChrW(13) & ChrW(10) & "core you wish to wind across." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Layers will be auto calculated based" & ChrW(13) & ChrW(10) & "on this setting and the wire size." & ChrW(13) & ChrW(10))
        '
        'EnterWireSizeLabel
        '
        Me.EnterWireSizeLabel.AutoSize = True
        Me.EnterWireSizeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnterWireSizeLabel.Location = New System.Drawing.Point(324, 160)
        Me.EnterWireSizeLabel.Name = "EnterWireSizeLabel"
        Me.EnterWireSizeLabel.Size = New System.Drawing.Size(136, 16)
        Me.EnterWireSizeLabel.TabIndex = 175
        Me.EnterWireSizeLabel.Text = "(3) Enter Wire Size"
        Me.ToolTip2.SetToolTip(Me.EnterWireSizeLabel, "Wire Size" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "This is the thickness of your wire " & ChrW(13) & ChrW(10) & "or the pitch you wish the feeder" & ChrW(13) & ChrW(10) & "arm to move each wind." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Layers will be auto calculated based" & ChrW(13) & ChrW(10) & "on this setting and the bobbin width." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10))
        '
        'gbw
        '
        Me.gbw.AutoSize = True
        Me.gbw.BackColor = System.Drawing.Color.Transparent
        Me.gbw.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbw.Location = New System.Drawing.Point(9, 12)
        Me.gbw.Name = "gbw"
        Me.gbw.Size = New System.Drawing.Size(134, 20)
        Me.gbw.TabIndex = 119
        Me.gbw.Text = "Winds Completed"
        Me.ToolTip2.SetToolTip(Me.gbw, "This counter shows the" & ChrW(13) & ChrW(10) & "total amount of winds" & ChrW(13) & ChrW(10) & "that have been completed.")
        '
        'GBwindscomplete
        '
        Me.GBwindscomplete.AutoSize = True
        Me.GBwindscomplete.BackColor = System.Drawing.Color.Black
        Me.GBwindscomplete.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBwindscomplete.ForeColor = System.Drawing.Color.Lime
        Me.GBwindscomplete.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GBwindscomplete.Location = New System.Drawing.Point(11, 32)
        Me.GBwindscomplete.Name = "GBwindscomplete"
        Me.GBwindscomplete.Size = New System.Drawing.Size(135, 31)
        Me.GBwindscomplete.TabIndex = 118
        Me.GBwindscomplete.Text = "00000.00"
        Me.ToolTip2.SetToolTip(Me.GBwindscomplete, "This counter shows the" & ChrW(13) & ChrW(10) & "total amount of winds" & ChrW(13) & ChrW(10) & "that have been completed.")
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(9, 83)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(44, 20)
        Me.Label33.TabIndex = 121
        Me.Label33.Text = "RPM"
        Me.ToolTip2.SetToolTip(Me.Label33, "This display shows" & ChrW(13) & ChrW(10) & "the speed that the" & ChrW(13) & ChrW(10) & "bobbin motor is" & ChrW(13) & ChrW(10) & "running.")
        '
        'GBRPM
        '
        Me.GBRPM.AutoSize = True
        Me.GBRPM.BackColor = System.Drawing.Color.Black
        Me.GBRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBRPM.ForeColor = System.Drawing.Color.Lime
        Me.GBRPM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GBRPM.Location = New System.Drawing.Point(54, 75)
        Me.GBRPM.Name = "GBRPM"
        Me.GBRPM.Size = New System.Drawing.Size(78, 31)
        Me.GBRPM.TabIndex = 120
        Me.GBRPM.Text = "0000"
        Me.ToolTip2.SetToolTip(Me.GBRPM, "This display shows" & ChrW(13) & ChrW(10) & "the speed that the" & ChrW(13) & ChrW(10) & "bobbin motor is" & ChrW(13) & ChrW(10) & "running.")
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(193, 73)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(78, 22)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "Reset"
        Me.ToolTip2.SetToolTip(Me.Button4, "Clicking the Reset button" & ChrW(13) & ChrW(10) & "will reset the Feeder Position" & ChrW(13) & ChrW(10) & "counter to zero.")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(193, 99)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(78, 22)
        Me.Button6.TabIndex = 0
        Me.Button6.TabStop = False
        Me.Button6.Text = "Goto Zero"
        Me.ToolTip2.SetToolTip(Me.Button6, "Clicking the Goto Zero button" & ChrW(13) & ChrW(10) & "will move the feeder until" & ChrW(13) & ChrW(10) & "it reaches the zero position" & ChrW(13) & ChrW(10) & "based on where the current" & ChrW(13) & ChrW(10) & "feeder position currently is." & ChrW(13) & ChrW(10))
        Me.Button6.UseVisualStyleBackColor = False
        '
        'returntozero
        '
        Me.returntozero.AutoSize = True
        Me.returntozero.BackColor = System.Drawing.Color.Transparent
        Me.returntozero.Location = New System.Drawing.Point(17, 111)
        Me.returntozero.Name = "returntozero"
        Me.returntozero.Size = New System.Drawing.Size(140, 17)
        Me.returntozero.TabIndex = 0
        Me.returntozero.TabStop = False
        Me.returntozero.Text = "Return to Zero on Finish"
        Me.ToolTip2.SetToolTip(Me.returntozero, "Return to Zero on Finish" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Checking this box will make" & ChrW(13) & ChrW(10) & "the feeder return to zero" & ChrW(13) & ChrW(10) & "position when it has completed" & ChrW(13) & ChrW(10) & "winding the bobbin." & ChrW(13) & ChrW(10))
        Me.returntozero.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.padlock1
        Me.Button5.Location = New System.Drawing.Point(141, 73)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(43, 39)
        Me.Button5.TabIndex = 174
        Me.Button5.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button5, "This is to unlock the Realtime Diagnostics." & ChrW(13) & ChrW(10))
        Me.Button5.UseVisualStyleBackColor = True
        '
        'forwardbobbinjog
        '
        Me.forwardbobbinjog.BackColor = System.Drawing.SystemColors.Control
        Me.forwardbobbinjog.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.forwardbobbinjog.ForeColor = System.Drawing.Color.Black
        Me.forwardbobbinjog.Image = My.Resources.Resources.downarrow
        Me.forwardbobbinjog.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.forwardbobbinjog.Location = New System.Drawing.Point(64, 70)
        Me.forwardbobbinjog.Name = "forwardbobbinjog"
        Me.forwardbobbinjog.Size = New System.Drawing.Size(45, 43)
        Me.forwardbobbinjog.TabIndex = 0
        Me.forwardbobbinjog.TabStop = False
        Me.ToolTip2.SetToolTip(Me.forwardbobbinjog, "Clicking the forward arrow" & ChrW(13) & ChrW(10) & "will jog the bobbin motor" & ChrW(13) & ChrW(10) & "the amount of revolutions" & ChrW(13) & ChrW(10) & "forwards per click.")
        Me.forwardbobbinjog.UseVisualStyleBackColor = False
        '
        'reversebobbinjog
        '
        Me.reversebobbinjog.BackColor = System.Drawing.SystemColors.Control
        Me.reversebobbinjog.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.reversebobbinjog.ForeColor = System.Drawing.Color.Black
        Me.reversebobbinjog.Image = My.Resources.Resources.uparrow
        Me.reversebobbinjog.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.reversebobbinjog.Location = New System.Drawing.Point(13, 70)
        Me.reversebobbinjog.Name = "reversebobbinjog"
        Me.reversebobbinjog.Size = New System.Drawing.Size(45, 43)
        Me.reversebobbinjog.TabIndex = 0
        Me.reversebobbinjog.TabStop = False
        Me.ToolTip2.SetToolTip(Me.reversebobbinjog, "Clicking the reverse arrow" & ChrW(13) & ChrW(10) & "will jog the bobbin motor" & ChrW(13) & ChrW(10) & "the amount of revolutions" & ChrW(13) & ChrW(10) & "backwards per click.")
        Me.reversebobbinjog.UseVisualStyleBackColor = False
        '
        'homeit
        '
        Me.homeit.BackColor = System.Drawing.Color.Yellow
        Me.homeit.Enabled = False
        Me.homeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.homeit.ForeColor = System.Drawing.Color.Black
        Me.homeit.Image = My.Resources.Resources.home
        Me.homeit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.homeit.Location = New System.Drawing.Point(447, 18)
        Me.homeit.Name = "homeit"
        Me.homeit.Size = New System.Drawing.Size(108, 45)
        Me.homeit.TabIndex = 164
        Me.homeit.TabStop = False
        Me.ToolTip2.SetToolTip(Me.homeit, "Clicking the Home button" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "The machine will move the feeder" & ChrW(13) & ChrW(10) & "to the left until it reaches the limit" & ChrW(13) & ChrW(10) & "switch." & ChrW(13) & ChrW(10) & "It then moves the feeder to the right" & ChrW(13) & ChrW(10) & "using the offset distance that is set.")
        Me.homeit.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.Image = My.Resources.Resources.Q
        Me.Button18.Location = New System.Drawing.Point(332, 124)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(24, 22)
        Me.Button18.TabIndex = 186
        Me.Button18.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button18, "Clicking this button shows" & ChrW(13) & ChrW(10) & "The Manual Speed Override" & ChrW(13) & ChrW(10) & "Warning screen.")
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.LawnGreen
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Image = My.Resources.Resources.start
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(87, 18)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(108, 45)
        Me.Button21.TabIndex = 39
        Me.Button21.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button21, "Clicking the Start button will" & ChrW(13) & ChrW(10) & "start the machine winding.")
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.OrangeRed
        Me.Button12.Enabled = False
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Image = My.Resources.Resources._stop
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(207, 18)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(108, 45)
        Me.Button12.TabIndex = 40
        Me.Button12.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button12, "Clicking the Stop button will" & ChrW(13) & ChrW(10) & "stop the machine winding.")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Button25.ForeColor = System.Drawing.Color.Black
        Me.Button25.Image = My.Resources.Resources.rightarrow
        Me.Button25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button25.Location = New System.Drawing.Point(246, 69)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(45, 43)
        Me.Button25.TabIndex = 0
        Me.Button25.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button25, "Clicking the right arrow" & ChrW(13) & ChrW(10) & "will jog the machine" & ChrW(13) & ChrW(10) & "feeder to the right.")
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Button24.ForeColor = System.Drawing.Color.Black
        Me.Button24.Image = My.Resources.Resources.leftarrow
        Me.Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button24.Location = New System.Drawing.Point(195, 69)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(45, 43)
        Me.Button24.TabIndex = 0
        Me.Button24.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button24, "Clicking the left arrow" & ChrW(13) & ChrW(10) & "will jog the machine" & ChrW(13) & ChrW(10) & "feeder to the left.")
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button19.Enabled = False
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.Image = My.Resources.Resources.pause
        Me.Button19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button19.Location = New System.Drawing.Point(327, 18)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(108, 45)
        Me.Button19.TabIndex = 42
        Me.Button19.TabStop = False
        Me.ToolTip2.SetToolTip(Me.Button19, "Clicking the Pause button" & ChrW(13) & ChrW(10) & "will pause the machine." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "The button will change to Resume " & ChrW(13) & ChrW(10) & "and will continue when clicked.")
        Me.Button19.UseVisualStyleBackColor = False
        '
        'ADBobbinjogF
        '
        Me.ADBobbinjogF.BackColor = System.Drawing.SystemColors.Control
        Me.ADBobbinjogF.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.ADBobbinjogF.ForeColor = System.Drawing.Color.Black
        Me.ADBobbinjogF.Image = My.Resources.Resources.downarrow
        Me.ADBobbinjogF.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADBobbinjogF.Location = New System.Drawing.Point(68, 64)
        Me.ADBobbinjogF.Name = "ADBobbinjogF"
        Me.ADBobbinjogF.Size = New System.Drawing.Size(45, 43)
        Me.ADBobbinjogF.TabIndex = 201
        Me.ADBobbinjogF.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ADBobbinjogF, "Clicking the forward arrow" & ChrW(13) & ChrW(10) & "will jog the bobbin motor" & ChrW(13) & ChrW(10) & "the amount of revolutions" & ChrW(13) & ChrW(10) & "forwards per click.")
        Me.ADBobbinjogF.UseVisualStyleBackColor = False
        '
        'ADBobbinjogR
        '
        Me.ADBobbinjogR.BackColor = System.Drawing.SystemColors.Control
        Me.ADBobbinjogR.Font = New System.Drawing.Font("Wingdings 3", 21.75!, System.Drawing.FontStyle.Bold)
        Me.ADBobbinjogR.ForeColor = System.Drawing.Color.Black
        Me.ADBobbinjogR.Image = My.Resources.Resources.uparrow
        Me.ADBobbinjogR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADBobbinjogR.Location = New System.Drawing.Point(17, 64)
        Me.ADBobbinjogR.Name = "ADBobbinjogR"
        Me.ADBobbinjogR.Size = New System.Drawing.Size(45, 43)
        Me.ADBobbinjogR.TabIndex = 200
        Me.ADBobbinjogR.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ADBobbinjogR, "Clicking the reverse arrow" & ChrW(13) & ChrW(10) & "will jog the bobbin motor" & ChrW(13) & ChrW(10) & "the amount of revolutions" & ChrW(13) & ChrW(10) & "backwards per click.")
        Me.ADBobbinjogR.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 20000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'splashcount
        '
        Me.splashcount.AutoSize = True
        Me.splashcount.Location = New System.Drawing.Point(1170, 521)
        Me.splashcount.Name = "splashcount"
        Me.splashcount.Size = New System.Drawing.Size(13, 13)
        Me.splashcount.TabIndex = 180
        Me.splashcount.Text = "0"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Controls.Add(Me.GroupBox32)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(898, 534)
        Me.TabPage7.TabIndex = 10
        Me.TabPage7.Text = "Firmware Upgrade"
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.White
        Me.GroupBox32.Controls.Add(Me.Label96)
        Me.GroupBox32.Controls.Add(Me.nowclick)
        Me.GroupBox32.Controls.Add(Me.Button62)
        Me.GroupBox32.Controls.Add(Me.PictureBox1)
        Me.GroupBox32.Controls.Add(Me.FRM2message)
        Me.GroupBox32.Controls.Add(Me.firmUP)
        Me.GroupBox32.Controls.Add(Me.FirmarePathFile)
        Me.GroupBox32.Controls.Add(Me.Button53)
        Me.GroupBox32.Controls.Add(Me.Button40)
        Me.GroupBox32.Controls.Add(Me.Label137)
        Me.GroupBox32.ForeColor = System.Drawing.Color.Black
        Me.GroupBox32.Location = New System.Drawing.Point(23, 18)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(850, 492)
        Me.GroupBox32.TabIndex = 0
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Firmware Upgrade"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Red
        Me.Label96.Location = New System.Drawing.Point(407, 14)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(437, 240)
        Me.Label96.TabIndex = 186
        Me.Label96.Text = resources.GetString("Label96.Text")
        '
        'nowclick
        '
        Me.nowclick.AutoSize = True
        Me.nowclick.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nowclick.ForeColor = System.Drawing.Color.OrangeRed
        Me.nowclick.Location = New System.Drawing.Point(289, 335)
        Me.nowclick.Name = "nowclick"
        Me.nowclick.Size = New System.Drawing.Size(287, 20)
        Me.nowclick.TabIndex = 185
        Me.nowclick.Text = "<<<<    NOW CLICK THIS BUTTON"
        Me.nowclick.Visible = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.SteelBlue
        Me.Button62.ForeColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(14, 419)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(66, 25)
        Me.Button62.TabIndex = 184
        Me.Button62.Text = "Help"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.gettestrlargespinnerorange
        Me.PictureBox1.Location = New System.Drawing.Point(682, 309)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(144, 135)
        Me.PictureBox1.TabIndex = 181
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'FRM2message
        '
        Me.FRM2message.AutoSize = True
        Me.FRM2message.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FRM2message.ForeColor = System.Drawing.Color.Maroon
        Me.FRM2message.Location = New System.Drawing.Point(10, 452)
        Me.FRM2message.Name = "FRM2message"
        Me.FRM2message.Size = New System.Drawing.Size(787, 24)
        Me.FRM2message.TabIndex = 180
        Me.FRM2message.Text = "Remember to press the Upgrade Firmware Button before connecting the USB Lead." & ChrW(13) & ChrW(10)
        Me.FRM2message.Visible = False
        '
        'firmUP
        '
        Me.firmUP.AutoSize = True
        Me.firmUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.firmUP.ForeColor = System.Drawing.Color.Red
        Me.firmUP.Location = New System.Drawing.Point(138, 393)
        Me.firmUP.Name = "firmUP"
        Me.firmUP.Size = New System.Drawing.Size(528, 37)
        Me.firmUP.TabIndex = 179
        Me.firmUP.Text = "Upgrading Firmware, Please Wait"
        Me.firmUP.Visible = False
        '
        'FirmarePathFile
        '
        Me.FirmarePathFile.AutoSize = True
        Me.FirmarePathFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmarePathFile.Location = New System.Drawing.Point(314, 280)
        Me.FirmarePathFile.Name = "FirmarePathFile"
        Me.FirmarePathFile.Size = New System.Drawing.Size(214, 20)
        Me.FirmarePathFile.TabIndex = 178
        Me.FirmarePathFile.Text = "-----------------------------------------"
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.SystemColors.Control
        Me.Button53.Enabled = False
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(31, 327)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(252, 36)
        Me.Button53.TabIndex = 177
        Me.Button53.Text = "2.) Upgrade Firmware"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.SystemColors.Control
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(31, 270)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(252, 36)
        Me.Button40.TabIndex = 176
        Me.Button40.Text = "1.) Set Path and Filename"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(11, 29)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(389, 220)
        Me.Label137.TabIndex = 175
        Me.Label137.Text = resources.GetString("Label137.Text")
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.ProgressBar1)
        Me.TabPage4.Controls.Add(Me.regimport)
        Me.TabPage4.Controls.Add(Me.GroupBox27)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(898, 534)
        Me.TabPage4.TabIndex = 7
        Me.TabPage4.Text = "Import Tools"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(21, 314)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(857, 35)
        Me.ProgressBar1.TabIndex = 2
        '
        'regimport
        '
        Me.regimport.Enabled = False
        Me.regimport.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regimport.Location = New System.Drawing.Point(21, 355)
        Me.regimport.Name = "regimport"
        Me.regimport.Size = New System.Drawing.Size(857, 162)
        Me.regimport.TabIndex = 1
        Me.regimport.Text = ""
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.White
        Me.GroupBox27.Controls.Add(Me.Button60)
        Me.GroupBox27.Controls.Add(Me.PictureBox11)
        Me.GroupBox27.Controls.Add(Me.Label22)
        Me.GroupBox27.Controls.Add(Me.Button36)
        Me.GroupBox27.Controls.Add(Me.Button35)
        Me.GroupBox27.ForeColor = System.Drawing.Color.Black
        Me.GroupBox27.Location = New System.Drawing.Point(21, 19)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(857, 289)
        Me.GroupBox27.TabIndex = 0
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Import saved bobbins from previous software versions"
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.SteelBlue
        Me.Button60.ForeColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(780, 258)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(66, 25)
        Me.Button60.TabIndex = 184
        Me.Button60.Text = "Help"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.gettestrlargespinnerorange
        Me.PictureBox11.Location = New System.Drawing.Point(86, 154)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(139, 129)
        Me.PictureBox11.TabIndex = 182
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(318, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(494, 220)
        Me.Label22.TabIndex = 174
        Me.Label22.Text = resources.GetString("Label22.Text")
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Gainsboro
        Me.Button36.ForeColor = System.Drawing.Color.Black
        Me.Button36.Location = New System.Drawing.Point(23, 94)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(270, 39)
        Me.Button36.TabIndex = 173
        Me.Button36.Text = "Import REG file from Mini Coil Winder Software"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Gainsboro
        Me.Button35.ForeColor = System.Drawing.Color.Black
        Me.Button35.Location = New System.Drawing.Point(23, 36)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(270, 39)
        Me.Button35.TabIndex = 172
        Me.Button35.Text = "Import REG file from 200mm Coil Winder Software"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.GroupBox26)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(898, 534)
        Me.TabPage3.TabIndex = 6
        Me.TabPage3.Text = "Keyboard Mapping"
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.White
        Me.GroupBox26.Controls.Add(Me.Button59)
        Me.GroupBox26.Controls.Add(Me.Button13)
        Me.GroupBox26.Controls.Add(Me.presskeytoset)
        Me.GroupBox26.Controls.Add(Me.Label91)
        Me.GroupBox26.Controls.Add(Me.ForwardKeyMap)
        Me.GroupBox26.Controls.Add(Me.ReverseKeyMap)
        Me.GroupBox26.Controls.Add(Me.HomeKeyMap)
        Me.GroupBox26.Controls.Add(Me.PauseKeyMap)
        Me.GroupBox26.Controls.Add(Me.StopKeyMap)
        Me.GroupBox26.Controls.Add(Me.StartKeyMap)
        Me.GroupBox26.Controls.Add(Me.RightKeyMap)
        Me.GroupBox26.Controls.Add(Me.LeftKeyMap)
        Me.GroupBox26.Controls.Add(Me.rightpic)
        Me.GroupBox26.Controls.Add(Me.leftpic)
        Me.GroupBox26.Controls.Add(Me.forwardpic)
        Me.GroupBox26.Controls.Add(Me.reversepic)
        Me.GroupBox26.Controls.Add(Me.homepic)
        Me.GroupBox26.Controls.Add(Me.pausepic)
        Me.GroupBox26.Controls.Add(Me.stoppic)
        Me.GroupBox26.Controls.Add(Me.startpic)
        Me.GroupBox26.ForeColor = System.Drawing.Color.Black
        Me.GroupBox26.Location = New System.Drawing.Point(25, 22)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(850, 481)
        Me.GroupBox26.TabIndex = 0
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Keyboard Mapping"
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.SteelBlue
        Me.Button59.ForeColor = System.Drawing.Color.White
        Me.Button59.Location = New System.Drawing.Point(775, 14)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(66, 25)
        Me.Button59.TabIndex = 206
        Me.Button59.Text = "Help"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Gainsboro
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(688, 323)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(115, 26)
        Me.Button13.TabIndex = 0
        Me.Button13.Text = "Disable Mappings"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'presskeytoset
        '
        Me.presskeytoset.AutoSize = True
        Me.presskeytoset.BackColor = System.Drawing.Color.Red
        Me.presskeytoset.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.presskeytoset.ForeColor = System.Drawing.Color.White
        Me.presskeytoset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.presskeytoset.Location = New System.Drawing.Point(6, 402)
        Me.presskeytoset.Name = "presskeytoset"
        Me.presskeytoset.Size = New System.Drawing.Size(397, 33)
        Me.presskeytoset.TabIndex = 204
        Me.presskeytoset.Text = "PRESS A KEY NOW TO SET"
        Me.presskeytoset.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(32, 34)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(679, 40)
        Me.Label91.TabIndex = 203
        Me.Label91.Text = "By selecting the drop down box next to each control, you can map this to a key on" & _
            " the keyboard." & ChrW(13) & ChrW(10) & "Or by simply clicking on the button image and then pre" & _
            "ssing a key."
        '
        'ForwardKeyMap
        '
        Me.ForwardKeyMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ForwardKeyMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ForwardKeyMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForwardKeyMap.FormattingEnabled = True
        Me.ForwardKeyMap.Items.AddRange(New Object() {"Not Used", "LButton", "RButton", "Cancel", "MButton", "Not Used", "Not Used", "Not Used", "Back", "Tab", _
            "Not Used", "Not Used", "Clear", "Return", "Not Used", "Not Used", "Shift", "Control", "Menu", "Pause", _
            "Capital", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Escape", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Space", "PageUp", "PageDown", "End", "Home", "Left", "Up", "Right", _
            "Down", "Select", "Print", "Execute", "Snapshot", "Insert", "Delete", "Help", "0", "1", _
            "2", "3", "4", "5", "6", "7", "8", "9", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "A", "B", "C", "D", "E", _
            "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", _
            "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", _
            "Z", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Numpad0", "Numpad1", "Numpad2", "Numpad3", _
            "Numpad4", "Numpad5", "Numpad6", "Numpad7", "Numpad8", "Numpad9", "Multiply", "Add", "Separator", "Subtract", _
            "Decimal", "Divide", "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", _
            "F9", "F10", "F11", "F12", "F13", "F14", "F15", "F16", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used"})
        Me.ForwardKeyMap.Location = New System.Drawing.Point(252, 321)
        Me.ForwardKeyMap.Name = "ForwardKeyMap"
        Me.ForwardKeyMap.Size = New System.Drawing.Size(108, 28)
        Me.ForwardKeyMap.TabIndex = 0
        '
        'ReverseKeyMap
        '
        Me.ReverseKeyMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ReverseKeyMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ReverseKeyMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReverseKeyMap.FormattingEnabled = True
        Me.ReverseKeyMap.Items.AddRange(New Object() {"Not Used", "LButton", "RButton", "Cancel", "MButton", "Not Used", "Not Used", "Not Used", "Back", "Tab", _
            "Not Used", "Not Used", "Clear", "Return", "Not Used", "Not Used", "Shift", "Control", "Menu", "Pause", _
            "Capital", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Escape", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Space", "PageUp", "PageDown", "End", "Home", "Left", "Up", "Right", _
            "Down", "Select", "Print", "Execute", "Snapshot", "Insert", "Delete", "Help", "0", "1", _
            "2", "3", "4", "5", "6", "7", "8", "9", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "A", "B", "C", "D", "E", _
            "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", _
            "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", _
            "Z", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Numpad0", "Numpad1", "Numpad2", "Numpad3", _
            "Numpad4", "Numpad5", "Numpad6", "Numpad7", "Numpad8", "Numpad9", "Multiply", "Add", "Separator", "Subtract", _
            "Decimal", "Divide", "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", _
            "F9", "F10", "F11", "F12", "F13", "F14", "F15", "F16", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", _
            "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used"})
        Me.ReverseKeyMap.Location = New System.Drawing.Point(116, 321)
        Me.ReverseKeyMap.Name = "ReverseKeyMap"
        Me.ReverseKeyMap.Size = New System.Drawing.Size(108, 28)
        Me.ReverseKeyMap.TabIndex = 0
        '
        'HomeKeyMap
        '
        Me.HomeKeyMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HomeKeyMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HomeKeyMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeKeyMap.FormattingEnabled = True
    End Sub
End Class
