Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        '
        'Label192
        '
        Me.Label192.Size = New System.Drawing.Size(198, 16)
        Me.Label192.TabIndex = 169
        Me.Label192.Text = "Calculated Tension Ounces"
        '
        'tenlbsresult
        '
        Me.tenlbsresult.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tenlbsresult.Enabled = False
        Me.tenlbsresult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tenlbsresult.Location = New System.Drawing.Point(202, 143)
        Me.tenlbsresult.Name = "tenlbsresult"
        Me.tenlbsresult.Size = New System.Drawing.Size(64, 22)
        Me.tenlbsresult.TabIndex = 168
        Me.tenlbsresult.Text = "0"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(24, 146)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(175, 16)
        Me.Label191.TabIndex = 167
        Me.Label191.Text = "Calculated Tension Lbs "
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(15, 215)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(266, 112)
        Me.Label193.TabIndex = 163
        Me.Label193.Text = resources.GetString("Label193.Text")
        '
        'dotencalc
        '
        Me.dotencalc.BackColor = System.Drawing.SystemColors.ControlLight
        Me.dotencalc.ForeColor = System.Drawing.Color.Black
        Me.dotencalc.Location = New System.Drawing.Point(13, 349)
        Me.dotencalc.Name = "dotencalc"
        Me.dotencalc.Size = New System.Drawing.Size(76, 22)
        Me.dotencalc.TabIndex = 150
        Me.dotencalc.TabStop = False
        Me.dotencalc.Text = "Calculate"
        Me.dotencalc.UseVisualStyleBackColor = False
        '
        'tenkgresult
        '
        Me.tenkgresult.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tenkgresult.Enabled = False
        Me.tenkgresult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tenkgresult.Location = New System.Drawing.Point(202, 111)
        Me.tenkgresult.Name = "tenkgresult"
        Me.tenkgresult.Size = New System.Drawing.Size(64, 22)
        Me.tenkgresult.TabIndex = 149
        Me.tenkgresult.Text = "0"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(35, 114)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(164, 16)
        Me.Label194.TabIndex = 148
        Me.Label194.Text = "Calculated Tension Kg"
        '
        'tengramresult
        '
        Me.tengramresult.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tengramresult.Enabled = False
        Me.tengramresult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tengramresult.Location = New System.Drawing.Point(202, 78)
        Me.tengramresult.Name = "tengramresult"
        Me.tengramresult.Size = New System.Drawing.Size(64, 22)
        Me.tengramresult.TabIndex = 147
        Me.tengramresult.Text = "0"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(10, 81)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(189, 16)
        Me.Label195.TabIndex = 146
        Me.Label195.Text = "Calculated Tension grams"
        '
        'tensionwirediam
        '
        Me.tensionwirediam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tensionwirediam.Location = New System.Drawing.Point(202, 36)
        Me.tensionwirediam.Name = "tensionwirediam"
        Me.tensionwirediam.Size = New System.Drawing.Size(64, 22)
        Me.tensionwirediam.TabIndex = 141
        Me.tensionwirediam.Text = "0.1"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(52, 28)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(147, 32)
        Me.Label198.TabIndex = 140
        Me.Label198.Text = "Enter Wire Diameter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Without Insulation)"
        '
        'closewiretensioncalc
        '
        Me.closewiretensioncalc.BackColor = System.Drawing.SystemColors.ControlLight
        Me.closewiretensioncalc.ForeColor = System.Drawing.Color.Black
        Me.closewiretensioncalc.Location = New System.Drawing.Point(223, 349)
        Me.closewiretensioncalc.Name = "closewiretensioncalc"
        Me.closewiretensioncalc.Size = New System.Drawing.Size(55, 22)
        Me.closewiretensioncalc.TabIndex = 136
        Me.closewiretensioncalc.TabStop = False
        Me.closewiretensioncalc.Text = "Close"
        Me.closewiretensioncalc.UseVisualStyleBackColor = False
        '
        'TPLgroupBox
        '
        Me.TPLgroupBox.BackColor = System.Drawing.Color.White
        Me.TPLgroupBox.Controls.Add(Me.TPLWindingsRESULTS)
        Me.TPLgroupBox.Controls.Add(Me.Label190)
        Me.TPLgroupBox.Controls.Add(Me.TPITotalLayersCalc)
        Me.TPLgroupBox.Controls.Add(Me.Label188)
        Me.TPLgroupBox.Controls.Add(Me.Button68)
        Me.TPLgroupBox.Controls.Add(Me.Label187)
        Me.TPLgroupBox.Controls.Add(Me.Button67)
        Me.TPLgroupBox.Controls.Add(Me.TPLWireSizeResult)
        Me.TPLgroupBox.Controls.Add(Me.Label186)
        Me.TPLgroupBox.Controls.Add(Me.TPLBobbinWidthResult)
        Me.TPLgroupBox.Controls.Add(Me.Label184)
        Me.TPLgroupBox.Controls.Add(Me.TPLfeederCALC)
        Me.TPLgroupBox.Controls.Add(Me.Label182)
        Me.TPLgroupBox.Controls.Add(Me.RequiredBobbinWidthCALC)
        Me.TPLgroupBox.Controls.Add(Me.Label180)
        Me.TPLgroupBox.Controls.Add(Me.RequiredTPLCALC)
        Me.TPLgroupBox.Controls.Add(Me.Label177)
        Me.TPLgroupBox.Controls.Add(Me.Button69)
        Me.TPLgroupBox.Location = New System.Drawing.Point(586, 8)
        Me.TPLgroupBox.Name = "TPLgroupBox"
        Me.TPLgroupBox.Size = New System.Drawing.Size(297, 380)
        Me.TPLgroupBox.TabIndex = 216
        Me.TPLgroupBox.TabStop = False
        Me.TPLgroupBox.Text = "TPL Calculator"
        Me.TPLgroupBox.Visible = False
        '
        'TPLWindingsRESULTS
        '
        Me.TPLWindingsRESULTS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TPLWindingsRESULTS.Enabled = False
        Me.TPLWindingsRESULTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLWindingsRESULTS.Location = New System.Drawing.Point(199, 235)
        Me.TPLWindingsRESULTS.Name = "TPLWindingsRESULTS"
        Me.TPLWindingsRESULTS.Size = New System.Drawing.Size(82, 22)
        Me.TPLWindingsRESULTS.TabIndex = 168
        Me.TPLWindingsRESULTS.Text = "0"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(35, 238)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(154, 16)
        Me.Label190.TabIndex = 167
        Me.Label190.Text = "Calculated Windings:"
        '
        'TPITotalLayersCalc
        '
        Me.TPITotalLayersCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPITotalLayersCalc.Location = New System.Drawing.Point(199, 127)
        Me.TPITotalLayersCalc.Name = "TPITotalLayersCalc"
        Me.TPITotalLayersCalc.Size = New System.Drawing.Size(82, 22)
        Me.TPITotalLayersCalc.TabIndex = 166
        Me.TPITotalLayersCalc.Text = "100"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(50, 130)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(139, 16)
        Me.Label188.TabIndex = 165
        Me.Label188.Text = "Enter Total Layers:"
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button68.ForeColor = System.Drawing.Color.Black
        Me.Button68.Location = New System.Drawing.Point(105, 349)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(102, 22)
        Me.Button68.TabIndex = 164
        Me.Button68.TabStop = False
        Me.Button68.Text = "Populate Results"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(6, 263)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(290, 80)
        Me.Label187.TabIndex = 163
        Me.Label187.Text = "Enter your Required Turns Per Layer (TPL)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then Click Calculate to get the resu" & _
    "lt of what" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the wire size should be." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Adjust the TPL till you ge" & _
    "t as close to the bobbin" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "width/height you require."
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button67.ForeColor = System.Drawing.Color.Black
        Me.Button67.Location = New System.Drawing.Point(13, 349)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(76, 22)
        Me.Button67.TabIndex = 150
        Me.Button67.TabStop = False
        Me.Button67.Text = "Calculate"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'TPLWireSizeResult
        '
        Me.TPLWireSizeResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TPLWireSizeResult.Enabled = False
        Me.TPLWireSizeResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLWireSizeResult.Location = New System.Drawing.Point(199, 203)
        Me.TPLWireSizeResult.Name = "TPLWireSizeResult"
        Me.TPLWireSizeResult.Size = New System.Drawing.Size(82, 22)
        Me.TPLWireSizeResult.TabIndex = 149
        Me.TPLWireSizeResult.Text = "0"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(33, 206)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(156, 16)
        Me.Label186.TabIndex = 148
        Me.Label186.Text = "Calculated Wire Size:"
        '
        'TPLBobbinWidthResult
        '
        Me.TPLBobbinWidthResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TPLBobbinWidthResult.Enabled = False
        Me.TPLBobbinWidthResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLBobbinWidthResult.Location = New System.Drawing.Point(199, 170)
        Me.TPLBobbinWidthResult.Name = "TPLBobbinWidthResult"
        Me.TPLBobbinWidthResult.Size = New System.Drawing.Size(82, 22)
        Me.TPLBobbinWidthResult.TabIndex = 147
        Me.TPLBobbinWidthResult.Text = "0"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(7, 173)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(182, 16)
        Me.Label184.TabIndex = 146
        Me.Label184.Text = "Calculated Bobbin Width:"
        '
        'TPLfeederCALC
        '
        Me.TPLfeederCALC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TPLfeederCALC.Enabled = False
        Me.TPLfeederCALC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPLfeederCALC.Location = New System.Drawing.Point(199, 95)
        Me.TPLfeederCALC.Name = "TPLfeederCALC"
        Me.TPLfeederCALC.Size = New System.Drawing.Size(82, 22)
        Me.TPLfeederCALC.TabIndex = 145
        Me.TPLfeederCALC.Text = "10"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(49, 98)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(140, 16)
        Me.Label182.TabIndex = 144
        Me.Label182.Text = "Feeder Resolution:"
        '
        'RequiredBobbinWidthCALC
        '
        Me.RequiredBobbinWidthCALC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequiredBobbinWidthCALC.Location = New System.Drawing.Point(199, 62)
        Me.RequiredBobbinWidthCALC.Name = "RequiredBobbinWidthCALC"
        Me.RequiredBobbinWidthCALC.Size = New System.Drawing.Size(82, 22)
        Me.RequiredBobbinWidthCALC.TabIndex = 143
        Me.RequiredBobbinWidthCALC.Text = "10"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(45, 65)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(144, 16)
        Me.Label180.TabIndex = 142
        Me.Label180.Text = "Enter Bobbin Width:"
        '
        'RequiredTPLCALC
        '
        Me.RequiredTPLCALC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequiredTPLCALC.Location = New System.Drawing.Point(199, 25)
        Me.RequiredTPLCALC.Name = "RequiredTPLCALC"
        Me.RequiredTPLCALC.Size = New System.Drawing.Size(82, 22)
        Me.RequiredTPLCALC.TabIndex = 141
        Me.RequiredTPLCALC.Text = "100"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(41, 28)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(148, 16)
        Me.Label177.TabIndex = 140
        Me.Label177.Text = "Enter Required TPL:"
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button69.ForeColor = System.Drawing.Color.Black
        Me.Button69.Location = New System.Drawing.Point(223, 349)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(55, 22)
        Me.Button69.TabIndex = 136
        Me.Button69.TabStop = False
        Me.Button69.Text = "Close"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'AlertGroup
        '
        Me.AlertGroup.BackColor = System.Drawing.Color.White
        Me.AlertGroup.Controls.Add(Me.Reset1)
        Me.AlertGroup.Controls.Add(Me.espanelwords)
        Me.AlertGroup.Location = New System.Drawing.Point(9, 11)
        Me.AlertGroup.Name = "AlertGroup"
        Me.AlertGroup.Size = New System.Drawing.Size(565, 243)
        Me.AlertGroup.TabIndex = 185
        Me.AlertGroup.TabStop = False
        Me.AlertGroup.Text = "Alert"
        Me.AlertGroup.Visible = False
        '
        'Reset1
        '
        Me.Reset1.BackColor = System.Drawing.Color.GreenYellow
        Me.Reset1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset1.ForeColor = System.Drawing.Color.Black
        Me.Reset1.Location = New System.Drawing.Point(184, 159)
        Me.Reset1.Name = "Reset1"
        Me.Reset1.Size = New System.Drawing.Size(167, 42)
        Me.Reset1.TabIndex = 184
        Me.Reset1.Text = "RESET"
        Me.Reset1.UseVisualStyleBackColor = False
        Me.Reset1.Visible = False
        '
        'espanelwords
        '
        Me.espanelwords.AutoSize = True
        Me.espanelwords.BackColor = System.Drawing.Color.Red
        Me.espanelwords.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.espanelwords.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.espanelwords.Location = New System.Drawing.Point(16, 17)
        Me.espanelwords.Name = "espanelwords"
        Me.espanelwords.Size = New System.Drawing.Size(535, 111)
        Me.espanelwords.TabIndex = 182
        Me.espanelwords.Text = "Emergency Stop Button Activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please Release Stop Button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then " & _
    "Click Reset Below."
        Me.espanelwords.Visible = False
        '
        'MixedTPLScript
        '
        Me.MixedTPLScript.BackColor = System.Drawing.Color.White
        Me.MixedTPLScript.Controls.Add(Me.scriptloaded2)
        Me.MixedTPLScript.Controls.Add(Me.Label170)
        Me.MixedTPLScript.Controls.Add(Me.Button54)
        Me.MixedTPLScript.Controls.Add(Me.Button64)
        Me.MixedTPLScript.Controls.Add(Me.Button65)
        Me.MixedTPLScript.Controls.Add(Me.RichTextBox3)
        Me.MixedTPLScript.Location = New System.Drawing.Point(587, 11)
        Me.MixedTPLScript.Name = "MixedTPLScript"
        Me.MixedTPLScript.Size = New System.Drawing.Size(295, 380)
        Me.MixedTPLScript.TabIndex = 215
        Me.MixedTPLScript.TabStop = False
        Me.MixedTPLScript.Text = "Mixed TPL Combination List"
        Me.MixedTPLScript.Visible = False
        '
        'scriptloaded2
        '
        Me.scriptloaded2.AutoSize = True
        Me.scriptloaded2.BackColor = System.Drawing.Color.White
        Me.scriptloaded2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.scriptloaded2.ForeColor = System.Drawing.Color.Red
        Me.scriptloaded2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.scriptloaded2.Location = New System.Drawing.Point(118, 318)
        Me.scriptloaded2.Name = "scriptloaded2"
        Me.scriptloaded2.Size = New System.Drawing.Size(45, 16)
        Me.scriptloaded2.TabIndex = 212
        Me.scriptloaded2.Text = "None"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.White
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label170.Location = New System.Drawing.Point(10, 318)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(109, 16)
        Me.Label170.TabIndex = 211
        Me.Label170.Text = "Script Loaded:"
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.SystemColors.Control
        Me.Button54.ForeColor = System.Drawing.Color.Black
        Me.Button54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button54.Location = New System.Drawing.Point(102, 338)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(90, 30)
        Me.Button54.TabIndex = 3
        Me.Button54.TabStop = False
        Me.Button54.Text = "Load"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.SystemColors.Control
        Me.Button64.ForeColor = System.Drawing.Color.Black
        Me.Button64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button64.Location = New System.Drawing.Point(198, 338)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(90, 30)
        Me.Button64.TabIndex = 2
        Me.Button64.TabStop = False
        Me.Button64.Text = "Save"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.SystemColors.Control
        Me.Button65.ForeColor = System.Drawing.Color.Black
        Me.Button65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button65.Location = New System.Drawing.Point(6, 338)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(90, 30)
        Me.Button65.TabIndex = 1
        Me.Button65.TabStop = False
        Me.Button65.Text = "Clear Window"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(19, 26)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(259, 284)
        Me.RichTextBox3.TabIndex = 0
        Me.RichTextBox3.Text = ""
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.Settings)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Location = New System.Drawing.Point(12, 12)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(906, 560)
        Me.TabControl2.TabIndex = 0
        Me.TabControl2.TabStop = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(945, 320)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(109, 193)
        Me.RichTextBox2.TabIndex = 206
        Me.RichTextBox2.Text = ""
        '
        'CheckPauseCommand
        '
        Me.CheckPauseCommand.AutoSize = True
        Me.CheckPauseCommand.BackColor = System.Drawing.Color.Transparent
        Me.CheckPauseCommand.Checked = True
        Me.CheckPauseCommand.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckPauseCommand.Location = New System.Drawing.Point(567, 69)
        Me.CheckPauseCommand.Name = "CheckPauseCommand"
        Me.CheckPauseCommand.Size = New System.Drawing.Size(142, 17)
        Me.CheckPauseCommand.TabIndex = 217
        Me.CheckPauseCommand.Text = "Enable Command Pause"
        Me.CheckPauseCommand.UseVisualStyleBackColor = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Location = New System.Drawing.Point(646, 96)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(56, 13)
        Me.Label99.TabIndex = 216
        Me.Label99.Text = "Mseconds"
        '
        'CommandPause
        '
        Me.CommandPause.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CommandPause.Location = New System.Drawing.Point(607, 89)
        Me.CommandPause.Name = "CommandPause"
        Me.CommandPause.Size = New System.Drawing.Size(33, 20)
        Me.CommandPause.TabIndex = 214
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Location = New System.Drawing.Point(567, 96)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(37, 13)
        Me.Label103.TabIndex = 215
        Me.Label103.Text = "Pause"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Location = New System.Drawing.Point(840, 22)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(23, 13)
        Me.Label104.TabIndex = 218
        Me.Label104.Text = "mm"
        '
        'frmUSB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(935, 582)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RawDDS)
        Me.Controls.Add(Me.TrueDDS)
        Me.Controls.Add(Me.splashcount)
        Me.Controls.Add(Me.f5RAW)
        Me.Controls.Add(Me.keepalive)
        Me.Controls.Add(Me.f4RAW)
        Me.Controls.Add(Me.f3RAW)
        Me.Controls.Add(Me.f2RAW)
        Me.Controls.Add(Me.f1RAW)
        Me.Controls.Add(Me.f5)
        Me.Controls.Add(Me.f4)
        Me.Controls.Add(Me.f3)
        Me.Controls.Add(Me.f2)
        Me.Controls.Add(Me.f1)
        Me.Controls.Add(Me.TabControl2)
        Me.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmUSB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CNC Design Ltd CNC Coil Winder for ARM Controller V3.2 2016"
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ADGroupBox30.ResumeLayout(False)
        Me.ADGroupBox30.PerformLayout()
        Me.ADGroupBox31.ResumeLayout(False)
        Me.ADGroupBox31.PerformLayout()
        Me.ADGroupBox28.ResumeLayout(False)
        Me.ADGroupBox28.PerformLayout()
        Me.ADGroupBox26.ResumeLayout(False)
        Me.ADGroupBox26.PerformLayout()
        Me.ADGroupBox29.ResumeLayout(False)
        Me.ADGroupBox29.PerformLayout()
        Me.ADGroupBox25.ResumeLayout(False)
        Me.ADGroupBox25.PerformLayout()
        Me.ADGroupBox27.ResumeLayout(False)
        Me.ADGroupBox27.PerformLayout()
        Me.ADGroupBox24.ResumeLayout(False)
        Me.ADGroupBox24.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.rightpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leftpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.forwardpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reversepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.homepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pausepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stoppic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.startpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Settings.ResumeLayout(False)
        Me.Settings.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.ADGroupBox17.ResumeLayout(False)
        Me.ADGroupBox17.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ADGroupBox13.ResumeLayout(False)
        Me.ADGroupBox13.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.LoadSaveBobbin.ResumeLayout(False)
        Me.LoadSaveBobbin.PerformLayout()
        Me.Realtime.ResumeLayout(False)
        Me.Realtime.PerformLayout()
        Me.controlpos.ResumeLayout(False)
        Me.controlpos.PerformLayout()
        Me.SaveMixedTPLGroupbox.ResumeLayout(False)
        Me.SaveMixedTPLGroupbox.PerformLayout()
        Me.MixedTPLgroupbox.ResumeLayout(False)
        Me.MixedTPLgroupbox.PerformLayout()
        Me.tencalcgroup.ResumeLayout(False)
        Me.tencalcgroup.PerformLayout()
        Me.TPLgroupBox.ResumeLayout(False)
        Me.TPLgroupBox.PerformLayout()
        Me.AlertGroup.ResumeLayout(False)
        Me.AlertGroup.PerformLayout()
        Me.MixedTPLScript.ResumeLayout(False)
        Me.MixedTPLScript.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
