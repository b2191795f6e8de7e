Partial Class frmUSB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(58, 41)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(403, 55)
        Me.Label118.TabIndex = 119
        Me.Label118.Text = "Winds Completed"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.GroupBox33)
        Me.TabPage2.Controls.Add(Me.ADLimitwarning)
        Me.TabPage2.Controls.Add(Me.morecommands)
        Me.TabPage2.Controls.Add(Me.Button56)
        Me.TabPage2.Controls.Add(Me.ADespanelwords)
        Me.TabPage2.Controls.Add(Me.Reset2)
        Me.TabPage2.Controls.Add(Me.scriptloaded)
        Me.TabPage2.Controls.Add(Me.Label189)
        Me.TabPage2.Controls.Add(Me.Label63)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox17)
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Controls.Add(Me.analyse)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.ADLoadScript)
        Me.TabPage2.Controls.Add(Me.ADSaveScript)
        Me.TabPage2.Controls.Add(Me.Label123)
        Me.TabPage2.Controls.Add(Me.replyback)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.ADclearwindow)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.ScriptWindow)
        Me.TabPage2.Controls.Add(Me.Label119)
        Me.TabPage2.Controls.Add(Me.Label109)
        Me.TabPage2.Controls.Add(Me.ADGroupBox17)
        Me.TabPage2.Controls.Add(Me.ADGroupBox24)
        Me.TabPage2.Controls.Add(Me.ADGroupBox27)
        Me.TabPage2.Controls.Add(Me.ADGroupBox25)
        Me.TabPage2.Controls.Add(Me.ADButton7)
        Me.TabPage2.Controls.Add(Me.ADGroupBox29)
        Me.TabPage2.Controls.Add(Me.ADGroupBox13)
        Me.TabPage2.Controls.Add(Me.ADGroupBox26)
        Me.TabPage2.Controls.Add(Me.ADGroupBox28)
        Me.TabPage2.Controls.Add(Me.ADGroupBox31)
        Me.TabPage2.Controls.Add(Me.ADGroupBox30)
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.PictureBox6)
        Me.TabPage2.Controls.Add(Me.PictureBox7)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(898, 534)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Standard Script Engine"
        '
        'GroupBox33
        '
        Me.GroupBox33.BackColor = System.Drawing.Color.White
        Me.GroupBox33.Controls.Add(Me.pausebetweencommands)
        Me.GroupBox33.Controls.Add(Me.ADDpausebetweencommands)
        Me.GroupBox33.Controls.Add(Me.resetfeederpos)
        Me.GroupBox33.Controls.Add(Me.addresetcountercommand)
        Me.GroupBox33.Controls.Add(Me.Label53)
        Me.GroupBox33.Controls.Add(Me.MoreADDSTOPloopCHECK)
        Me.GroupBox33.Controls.Add(Me.MoreLoopCount)
        Me.GroupBox33.Controls.Add(Me.MoreAddloopCHECK)
        Me.GroupBox33.Controls.Add(Me.MoreAddcommand)
        Me.GroupBox33.Controls.Add(Me.moreLabel164)
        Me.GroupBox33.Controls.Add(Me.MoreLessbutton)
        Me.GroupBox33.Controls.Add(Me.AddPauseMessageCheck)
        Me.GroupBox33.Controls.Add(Me.ADcomment)
        Me.GroupBox33.Controls.Add(Me.ADpauseMessage)
        Me.GroupBox33.Controls.Add(Me.AddCommentCheck)
        Me.GroupBox33.Location = New System.Drawing.Point(461, 6)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(407, 379)
        Me.GroupBox33.TabIndex = 223
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Extra Standard Commands"
        Me.GroupBox33.Visible = False
        '
        'pausebetweencommands
        '
        Me.pausebetweencommands.Location = New System.Drawing.Point(219, 112)
        Me.pausebetweencommands.Name = "pausebetweencommands"
        Me.pausebetweencommands.Size = New System.Drawing.Size(51, 20)
        Me.pausebetweencommands.TabIndex = 230
        Me.pausebetweencommands.Text = "100"
        '
        'ADDpausebetweencommands
        '
        Me.ADDpausebetweencommands.AutoSize = True
        Me.ADDpausebetweencommands.BackColor = System.Drawing.Color.White
        Me.ADDpausebetweencommands.ForeColor = System.Drawing.Color.Black
        Me.ADDpausebetweencommands.Location = New System.Drawing.Point(21, 114)
        Me.ADDpausebetweencommands.Name = "ADDpausebetweencommands"
        Me.ADDpausebetweencommands.Size = New System.Drawing.Size(199, 17)
        Me.ADDpausebetweencommands.TabIndex = 229
        Me.ADDpausebetweencommands.Text = "Add Pause between commands (Ms)"
        Me.ADDpausebetweencommands.UseVisualStyleBackColor = False
        '
        'resetfeederpos
        '
        Me.resetfeederpos.AutoSize = True
        Me.resetfeederpos.BackColor = System.Drawing.Color.White
        Me.resetfeederpos.ForeColor = System.Drawing.Color.Black
        Me.resetfeederpos.Location = New System.Drawing.Point(21, 158)
        Me.resetfeederpos.Name = "resetfeederpos"
        Me.resetfeederpos.Size = New System.Drawing.Size(170, 17)
        Me.resetfeederpos.TabIndex = 228
        Me.resetfeederpos.Text = "Reset Feeder Position to Zero."
        Me.resetfeederpos.UseVisualStyleBackColor = False
        '
        'addresetcountercommand
        '
        Me.addresetcountercommand.AutoSize = True
        Me.addresetcountercommand.BackColor = System.Drawing.Color.White
        Me.addresetcountercommand.ForeColor = System.Drawing.Color.Black
        Me.addresetcountercommand.Location = New System.Drawing.Point(21, 136)
        Me.addresetcountercommand.Name = "addresetcountercommand"
        Me.addresetcountercommand.Size = New System.Drawing.Size(167, 17)
        Me.addresetcountercommand.TabIndex = 227
        Me.addresetcountercommand.Text = "Reset Winds Counter to Zero."
        Me.addresetcountercommand.UseVisualStyleBackColor = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(21, 232)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(366, 91)
        Me.Label53.TabIndex = 226
        Me.Label53.Text = resources.GetString("Label53.Text")
        '
        'MoreADDSTOPloopCHECK
        '
        Me.MoreADDSTOPloopCHECK.AutoSize = True
        Me.MoreADDSTOPloopCHECK.BackColor = System.Drawing.Color.White
        Me.MoreADDSTOPloopCHECK.ForeColor = System.Drawing.Color.Black
        Me.MoreADDSTOPloopCHECK.Location = New System.Drawing.Point(21, 202)
        Me.MoreADDSTOPloopCHECK.Name = "MoreADDSTOPloopCHECK"
        Me.MoreADDSTOPloopCHECK.Size = New System.Drawing.Size(102, 17)
        Me.MoreADDSTOPloopCHECK.TabIndex = 225
        Me.MoreADDSTOPloopCHECK.Text = "Add Finish Loop"
        Me.MoreADDSTOPloopCHECK.UseVisualStyleBackColor = False
        '
        'MoreLoopCount
        '
        Me.MoreLoopCount.Location = New System.Drawing.Point(178, 178)
        Me.MoreLoopCount.Name = "MoreLoopCount"
        Me.MoreLoopCount.Size = New System.Drawing.Size(51, 20)
        Me.MoreLoopCount.TabIndex = 224
        Me.MoreLoopCount.Text = "10"
        '
        'MoreAddloopCHECK
        '
        Me.MoreAddloopCHECK.AutoSize = True
        Me.MoreAddloopCHECK.BackColor = System.Drawing.Color.White
        Me.MoreAddloopCHECK.ForeColor = System.Drawing.Color.Black
        Me.MoreAddloopCHECK.Location = New System.Drawing.Point(21, 180)
        Me.MoreAddloopCHECK.Name = "MoreAddloopCHECK"
        Me.MoreAddloopCHECK.Size = New System.Drawing.Size(149, 17)
        Me.MoreAddloopCHECK.TabIndex = 223
        Me.MoreAddloopCHECK.Text = "Add Start Loop with count"
        Me.MoreAddloopCHECK.UseVisualStyleBackColor = False
        '
        'MoreLessbutton
        '
        Me.MoreLessbutton.BackColor = System.Drawing.SystemColors.Control
        Me.MoreLessbutton.ForeColor = System.Drawing.Color.Black
        Me.MoreLessbutton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MoreLessbutton.Location = New System.Drawing.Point(21, 340)
        Me.MoreLessbutton.Name = "MoreLessbutton"
        Me.MoreLessbutton.Size = New System.Drawing.Size(90, 23)
        Me.MoreLessbutton.TabIndex = 217
        Me.MoreLessbutton.TabStop = False
        Me.MoreLessbutton.Text = "Less <<<<"
        Me.MoreLessbutton.UseVisualStyleBackColor = False
        Me.MoreLessbutton.Visible = False
        '
        'AddPauseMessageCheck
        '
        Me.AddPauseMessageCheck.AutoSize = True
        Me.AddPauseMessageCheck.BackColor = System.Drawing.Color.White
        Me.AddPauseMessageCheck.ForeColor = System.Drawing.Color.Black
        Me.AddPauseMessageCheck.Location = New System.Drawing.Point(21, 67)
        Me.AddPauseMessageCheck.Name = "AddPauseMessageCheck"
        Me.AddPauseMessageCheck.Size = New System.Drawing.Size(145, 17)
        Me.AddPauseMessageCheck.TabIndex = 222
        Me.AddPauseMessageCheck.Text = "Add Pause and Message"
        Me.AddPauseMessageCheck.UseVisualStyleBackColor = False
        Me.AddPauseMessageCheck.Visible = False
        '
        'ADcomment
        '
        Me.ADcomment.Location = New System.Drawing.Point(21, 39)
        Me.ADcomment.Name = "ADcomment"
        Me.ADcomment.Size = New System.Drawing.Size(359, 20)
        Me.ADcomment.TabIndex = 218
        Me.ADcomment.Text = "Type your comment in here,"
        Me.ADcomment.Visible = False
        '
        'ADpauseMessage
        '
        Me.ADpauseMessage.Location = New System.Drawing.Point(21, 86)
        Me.ADpauseMessage.Name = "ADpauseMessage"
        Me.ADpauseMessage.Size = New System.Drawing.Size(359, 20)
        Me.ADpauseMessage.TabIndex = 221
        Me.ADpauseMessage.Text = "Type your Pause Message in here."
        Me.ADpauseMessage.Visible = False
        '
        'AddCommentCheck
        '
        Me.AddCommentCheck.AutoSize = True
        Me.AddCommentCheck.BackColor = System.Drawing.Color.White
        Me.AddCommentCheck.ForeColor = System.Drawing.Color.Black
        Me.AddCommentCheck.Location = New System.Drawing.Point(21, 20)
        Me.AddCommentCheck.Name = "AddCommentCheck"
        Me.AddCommentCheck.Size = New System.Drawing.Size(92, 17)
        Me.AddCommentCheck.TabIndex = 220
        Me.AddCommentCheck.Text = "Add Comment"
        Me.AddCommentCheck.UseVisualStyleBackColor = False
        Me.AddCommentCheck.Visible = False
        '
        'ADLimitwarning
        '
        Me.ADLimitwarning.AutoSize = True
        Me.ADLimitwarning.BackColor = System.Drawing.Color.Red
        Me.ADLimitwarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADLimitwarning.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ADLimitwarning.Location = New System.Drawing.Point(18, 118)
        Me.ADLimitwarning.Name = "ADLimitwarning"
        Me.ADLimitwarning.Size = New System.Drawing.Size(519, 117)
        Me.ADLimitwarning.TabIndex = 192
        Me.ADLimitwarning.Text = "Limit Switch Activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Manually turn feeder motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "until this mess" & _
            "age goes away. "
        Me.ADLimitwarning.Visible = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.SteelBlue
        Me.Button56.ForeColor = System.Drawing.Color.White
        Me.Button56.Location = New System.Drawing.Point(472, 332)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(66, 25)
        Me.Button56.TabIndex = 211
        Me.Button56.Text = "Help"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'ADespanelwords
        '
        Me.ADespanelwords.AutoSize = True
        Me.ADespanelwords.BackColor = System.Drawing.Color.Red
        Me.ADespanelwords.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADespanelwords.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ADespanelwords.Location = New System.Drawing.Point(17, 31)
        Me.ADespanelwords.Name = "ADespanelwords"
        Me.ADespanelwords.Size = New System.Drawing.Size(535, 111)
        Me.ADespanelwords.TabIndex = 191
        Me.ADespanelwords.Text = "Emergency Stop Button Activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please Release Stop Button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then Click Reset Bel" & _
            "ow."
        Me.ADespanelwords.Visible = False
        '
        'Reset2
        '
        Me.Reset2.BackColor = System.Drawing.Color.GreenYellow
        Me.Reset2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Reset2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset2.ForeColor = System.Drawing.Color.Black
        Me.Reset2.Location = New System.Drawing.Point(171, 158)
        Me.Reset2.Name = "Reset2"
        Me.Reset2.Size = New System.Drawing.Size(167, 42)
        Me.Reset2.TabIndex = 208
        Me.Reset2.Text = "RESET"
        Me.Reset2.UseVisualStyleBackColor = False
        Me.Reset2.Visible = False
        '
        'scriptloaded
        '
        Me.scriptloaded.AutoSize = True
        Me.scriptloaded.BackColor = System.Drawing.Color.White
        Me.scriptloaded.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.scriptloaded.ForeColor = System.Drawing.Color.Red
        Me.scriptloaded.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.scriptloaded.Location = New System.Drawing.Point(210, 9)
        Me.scriptloaded.Name = "scriptloaded"
        Me.scriptloaded.Size = New System.Drawing.Size(45, 16)
        Me.scriptloaded.TabIndex = 210
        Me.scriptloaded.Text = "None"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.White
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label189.Location = New System.Drawing.Point(102, 9)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(109, 16)
        Me.Label189.TabIndex = 209
        Me.Label189.Text = "Script Loaded:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(470, 364)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(241, 13)
        Me.Label63.TabIndex = 207
        Me.Label63.Text = "For information hover the mouse over each option"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(469, 13)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(186, 13)
        Me.Label119.TabIndex = 182
        Me.Label119.Text = "Standard and Advanced Commmands"
        '
        'ADGroupBox17
        '
        Me.ADGroupBox17.BackColor = System.Drawing.Color.White
        Me.ADGroupBox17.Controls.Add(Me.editing2)
        Me.ADGroupBox17.Controls.Add(Me.PictureBox13)
        Me.ADGroupBox17.Controls.Add(Me.Button20)
        Me.ADGroupBox17.Controls.Add(Me.ADmsover)
        Me.ADGroupBox17.Controls.Add(Me.ADreturntozero)
        Me.ADGroupBox17.Controls.Add(Me.Button8)
        Me.ADGroupBox17.Controls.Add(Me.ADRPMBOX)
        Me.ADGroupBox17.Controls.Add(Me.Button14)
        Me.ADGroupBox17.Controls.Add(Me.Label48)
        Me.ADGroupBox17.Controls.Add(Me.ADwindingsscript)
        Me.ADGroupBox17.Controls.Add(Me.ADFpos)
        Me.ADGroupBox17.Controls.Add(Me.ADLabel8)
        Me.ADGroupBox17.Controls.Add(Me.Label70)
        Me.ADGroupBox17.Controls.Add(Me.Label51)
        Me.ADGroupBox17.Controls.Add(Me.Label52)
        Me.ADGroupBox17.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox17.Location = New System.Drawing.Point(24, 270)
        Me.ADGroupBox17.Name = "ADGroupBox17"
        Me.ADGroupBox17.Size = New System.Drawing.Size(408, 128)
        Me.ADGroupBox17.TabIndex = 166
        Me.ADGroupBox17.TabStop = False
        Me.ADGroupBox17.Text = "Status"
        '
        'editing2
        '
        Me.editing2.AutoSize = True
        Me.editing2.BackColor = System.Drawing.Color.Red
        Me.editing2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editing2.ForeColor = System.Drawing.Color.White
        Me.editing2.Location = New System.Drawing.Point(-6, 16)
        Me.editing2.Name = "editing2"
        Me.editing2.Size = New System.Drawing.Size(436, 100)
        Me.editing2.TabIndex = 198
        Me.editing2.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "After editing value, Please press return key ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.editing2.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.anistatic
        Me.PictureBox13.Location = New System.Drawing.Point(378, 95)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox13.TabIndex = 182
        Me.PictureBox13.TabStop = False
        '
        'ADFpos
        '
        Me.ADFpos.AutoSize = True
        Me.ADFpos.BackColor = System.Drawing.Color.Black
        Me.ADFpos.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADFpos.ForeColor = System.Drawing.Color.Lime
        Me.ADFpos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADFpos.Location = New System.Drawing.Point(173, 33)
        Me.ADFpos.Name = "ADFpos"
        Me.ADFpos.Size = New System.Drawing.Size(135, 31)
        Me.ADFpos.TabIndex = 164
        Me.ADFpos.Text = "000.0000"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(182, 12)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(120, 20)
        Me.Label70.TabIndex = 165
        Me.Label70.Text = "Feeder Position"
        '
        'ADGroupBox13
        '
        Me.ADGroupBox13.BackColor = System.Drawing.Color.White
        Me.ADGroupBox13.Controls.Add(Me.ADDisengageMotors)
        Me.ADGroupBox13.Controls.Add(Me.ADBobbinjogF)
        Me.ADGroupBox13.Controls.Add(Me.ADBobbinjogR)
        Me.ADGroupBox13.Controls.Add(Me.Label162)
        Me.ADGroupBox13.Controls.Add(Me.ADbobbinjogrev)
        Me.ADGroupBox13.Controls.Add(Me.Label163)
        Me.ADGroupBox13.Controls.Add(Me.ADhomeit)
        Me.ADGroupBox13.Controls.Add(Me.ADButton12)
        Me.ADGroupBox13.Controls.Add(Me.ADButton25)
        Me.ADGroupBox13.Controls.Add(Me.Label54)
        Me.ADGroupBox13.Controls.Add(Me.ADButton24)
        Me.ADGroupBox13.Controls.Add(Me.ADTextBox39)
        Me.ADGroupBox13.Controls.Add(Me.ADButton18)
        Me.ADGroupBox13.Controls.Add(Me.Label55)
        Me.ADGroupBox13.Controls.Add(Me.ADButton19)
        Me.ADGroupBox13.ForeColor = System.Drawing.Color.Black
        Me.ADGroupBox13.Location = New System.Drawing.Point(23, 414)
        Me.ADGroupBox13.Name = "ADGroupBox13"
        Me.ADGroupBox13.Size = New System.Drawing.Size(410, 110)
        Me.ADGroupBox13.TabIndex = 167
        Me.ADGroupBox13.TabStop = False
        Me.ADGroupBox13.Text = "Controls"
        '
        'ADDisengageMotors
        '
        Me.ADDisengageMotors.Location = New System.Drawing.Point(9, 16)
        Me.ADDisengageMotors.Name = "ADDisengageMotors"
        Me.ADDisengageMotors.Size = New System.Drawing.Size(66, 40)
        Me.ADDisengageMotors.TabIndex = 202
        Me.ADDisengageMotors.Text = "Disengage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Motors"
        Me.ADDisengageMotors.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Location = New System.Drawing.Point(13, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(429, 255)
        Me.PictureBox5.TabIndex = 186
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Location = New System.Drawing.Point(13, 266)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(429, 135)
        Me.PictureBox6.TabIndex = 181
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Location = New System.Drawing.Point(461, 6)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(418, 379)
        Me.PictureBox7.TabIndex = 183
        Me.PictureBox7.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Location = New System.Drawing.Point(13, 409)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(429, 118)
        Me.PictureBox3.TabIndex = 184
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(461, 391)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(418, 135)
        Me.PictureBox2.TabIndex = 196
        Me.PictureBox2.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.Limitwarning)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox19)
        Me.TabPage1.Controls.Add(Me.GroupBox13)
        Me.TabPage1.Controls.Add(Me.LoadSaveBobbin)
        Me.TabPage1.Controls.Add(Me.Realtime)
        Me.TabPage1.Controls.Add(Me.controlpos)
        Me.TabPage1.Controls.Add(Me.SaveMixedTPLGroupbox)
        Me.TabPage1.Controls.Add(Me.MixedTPLgroupbox)
        Me.TabPage1.Controls.Add(Me.tencalcgroup)
        Me.TabPage1.Controls.Add(Me.TPLgroupBox)
        Me.TabPage1.Controls.Add(Me.AlertGroup)
        Me.TabPage1.Controls.Add(Me.MixedTPLScript)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(898, 534)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Automated Coil Winding"
        '
        'Limitwarning
        '
        Me.Limitwarning.AutoSize = True
        Me.Limitwarning.BackColor = System.Drawing.Color.Red
        Me.Limitwarning.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Limitwarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limitwarning.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Limitwarning.Location = New System.Drawing.Point(40, 240)
        Me.Limitwarning.Name = "Limitwarning"
        Me.Limitwarning.Size = New System.Drawing.Size(519, 117)
        Me.Limitwarning.TabIndex = 183
        Me.Limitwarning.Text = "Limit Switch Activated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Manually turn feeder motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "until this message goes a" & _
            "way. "
        Me.Limitwarning.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.PictureBox12)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.returntozero)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Fpos)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.GBRPM)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.GBwindscomplete)
        Me.GroupBox4.Controls.Add(Me.gbw)
        Me.GroupBox4.Location = New System.Drawing.Point(587, 394)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(295, 130)
        Me.GroupBox4.TabIndex = 167
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Status"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.anistatic
        Me.PictureBox12.Location = New System.Drawing.Point(148, 78)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox12.TabIndex = 181
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'Fpos
        '
        Me.Fpos.AutoSize = True
        Me.Fpos.BackColor = System.Drawing.Color.Black
        Me.Fpos.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fpos.ForeColor = System.Drawing.Color.Lime
        Me.Fpos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fpos.Location = New System.Drawing.Point(148, 32)
        Me.Fpos.Name = "Fpos"
        Me.Fpos.Size = New System.Drawing.Size(135, 31)
        Me.Fpos.TabIndex = 157
        Me.Fpos.Text = "000.0000"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(153, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 20)
        Me.Label34.TabIndex = 158
        Me.Label34.Text = "Feeder Position"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.tensioncalc)
        Me.GroupBox3.Controls.Add(Me.MixedTPL)
        Me.GroupBox3.Controls.Add(Me.converttomm)
        Me.GroupBox3.Controls.Add(Me.Label65)
        Me.GroupBox3.Controls.Add(Me.awgin)
        Me.GroupBox3.Controls.Add(Me.Label66)
        Me.GroupBox3.Controls.Add(Me.Resistance)
        Me.GroupBox3.Controls.Add(Me.reslabel)
        Me.GroupBox3.Controls.Add(Me.Blength)
        Me.GroupBox3.Controls.Add(Me.Pickupwidth1)
        Me.GroupBox3.Controls.Add(Me.Button32)
        Me.GroupBox3.Controls.Add(Me.EnterWireSizeLabel)
        Me.GroupBox3.Controls.Add(Me.EnterBobbinWidthLabel)
        Me.GroupBox3.Controls.Add(Me.EnterTotalWindsLabel)
        Me.GroupBox3.Controls.Add(Me.Bwire)
        Me.GroupBox3.Controls.Add(Me.GBBobbinHeight)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.GBTotalWinds)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.PictureBox9)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Controls.Add(Me.Button70)
        Me.GroupBox3.Controls.Add(Me.SavetoMixedTPL)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 11)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(565, 243)
        Me.GroupBox3.TabIndex = 166
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Bobbin Dimensions"
        '
        'tensioncalc
        '
        Me.tensioncalc.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tensioncalc.ForeColor = System.Drawing.Color.Black
        Me.tensioncalc.Location = New System.Drawing.Point(460, 192)
        Me.tensioncalc.Name = "tensioncalc"
        Me.tensioncalc.Size = New System.Drawing.Size(103, 22)
        Me.tensioncalc.TabIndex = 194
        Me.tensioncalc.TabStop = False
        Me.tensioncalc.Text = "Tension Calculator"
        Me.tensioncalc.UseVisualStyleBackColor = False
        '
        'MixedTPL
        '
        Me.MixedTPL.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MixedTPL.ForeColor = System.Drawing.Color.Black
        Me.MixedTPL.Location = New System.Drawing.Point(324, 14)
        Me.MixedTPL.Name = "MixedTPL"
        Me.MixedTPL.Size = New System.Drawing.Size(111, 27)
        Me.MixedTPL.TabIndex = 190
        Me.MixedTPL.TabStop = False
        Me.MixedTPL.Text = "Mixed TPL Mode"
        Me.MixedTPL.UseVisualStyleBackColor = False
        '
        'converttomm
        '
        Me.converttomm.BackColor = System.Drawing.SystemColors.ControlLight
        Me.converttomm.ForeColor = System.Drawing.Color.Black
        Me.converttomm.Location = New System.Drawing.Point(460, 216)
        Me.converttomm.Name = "converttomm"
        Me.converttomm.Size = New System.Drawing.Size(103, 22)
        Me.converttomm.TabIndex = 0
        Me.converttomm.TabStop = False
        Me.converttomm.Text = "Convert awg>mm"
        Me.converttomm.UseVisualStyleBackColor = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.LightCyan
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(184, 217)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(156, 16)
        Me.Label65.TabIndex = 189
        Me.Label65.Text = "Closest awg value to mm"
        '
        'awgin
        '
        Me.awgin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.awgin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.awgin.Location = New System.Drawing.Point(348, 212)
        Me.awgin.Name = "awgin"
        Me.awgin.Size = New System.Drawing.Size(66, 26)
        Me.awgin.TabIndex = 0
        Me.awgin.TabStop = False
        Me.awgin.Text = "22"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(419, 220)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(33, 16)
        Me.Label66.TabIndex = 187
        Me.Label66.Text = "awg"
        '
        'Resistance
        '
        Me.Resistance.BackColor = System.Drawing.Color.PaleGreen
        Me.Resistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resistance.Location = New System.Drawing.Point(104, 212)
        Me.Resistance.Name = "Resistance"
        Me.Resistance.Size = New System.Drawing.Size(72, 26)
        Me.Resistance.TabIndex = 0
        Me.Resistance.TabStop = False
        Me.Resistance.Text = "10"
        Me.Resistance.Visible = False
        '
        'reslabel
        '
        Me.reslabel.AutoSize = True
        Me.reslabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reslabel.Location = New System.Drawing.Point(15, 218)
        Me.reslabel.Name = "reslabel"
        Me.reslabel.Size = New System.Drawing.Size(76, 16)
        Me.reslabel.TabIndex = 185
        Me.reslabel.Text = "Resistance"
        Me.reslabel.Visible = False
        '
        'Blength
        '
        Me.Blength.BackColor = System.Drawing.Color.PaleGreen
        Me.Blength.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Blength.Location = New System.Drawing.Point(145, 88)
        Me.Blength.Name = "Blength"
        Me.Blength.Size = New System.Drawing.Size(41, 26)
        Me.Blength.TabIndex = 0
        Me.Blength.TabStop = False
        Me.Blength.Text = "10"
        Me.Blength.Visible = False
        '
        'Pickupwidth1
        '
        Me.Pickupwidth1.BackColor = System.Drawing.Color.PaleGreen
        Me.Pickupwidth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pickupwidth1.Location = New System.Drawing.Point(265, 83)
        Me.Pickupwidth1.Name = "Pickupwidth1"
        Me.Pickupwidth1.Size = New System.Drawing.Size(41, 26)
        Me.Pickupwidth1.TabIndex = 0
        Me.Pickupwidth1.TabStop = False
        Me.Pickupwidth1.Text = "10"
        Me.Pickupwidth1.Visible = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button32.ForeColor = System.Drawing.Color.Black
        Me.Button32.Location = New System.Drawing.Point(442, 14)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(113, 27)
        Me.Button32.TabIndex = 0
        Me.Button32.TabStop = False
        Me.Button32.Text = "Switch to Pickups"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.coildim2
        Me.PictureBox9.Location = New System.Drawing.Point(35, 26)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(283, 180)
        Me.PictureBox9.TabIndex = 180
        Me.PictureBox9.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources.bobbindim3
        Me.PictureBox4.Location = New System.Drawing.Point(37, 48)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(283, 131)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 178
        Me.PictureBox4.TabStop = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button70.ForeColor = System.Drawing.Color.Black
        Me.Button70.Location = New System.Drawing.Point(460, 168)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(103, 22)
        Me.Button70.TabIndex = 193
        Me.Button70.TabStop = False
        Me.Button70.Text = "TPL Calculator"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'SavetoMixedTPL
        '
        Me.SavetoMixedTPL.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SavetoMixedTPL.ForeColor = System.Drawing.Color.Black
        Me.SavetoMixedTPL.Location = New System.Drawing.Point(435, 119)
        Me.SavetoMixedTPL.Name = "SavetoMixedTPL"
        Me.SavetoMixedTPL.Size = New System.Drawing.Size(128, 22)
        Me.SavetoMixedTPL.TabIndex = 191
        Me.SavetoMixedTPL.TabStop = False
        Me.SavetoMixedTPL.Text = "Save/Edit Mixed TPL"
        Me.SavetoMixedTPL.UseVisualStyleBackColor = False
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.White
        Me.GroupBox19.Controls.Add(Me.callab)
        Me.GroupBox19.Controls.Add(Me.calculatebobbinwidth)
        Me.GroupBox19.Controls.Add(Me.Label86)
        Me.GroupBox19.Controls.Add(Me.calculatedwiresize)
        Me.GroupBox19.Controls.Add(Me.windsperlayerori)
        Me.GroupBox19.Controls.Add(Me.Label23)
        Me.GroupBox19.Controls.Add(Me.ptype)
        Me.GroupBox19.Controls.Add(Me.Label26)
        Me.GroupBox19.Controls.Add(Me.Label13)
        Me.GroupBox19.Controls.Add(Me.calctotllayers)
        Me.GroupBox19.Controls.Add(Me.Label9)
        Me.GroupBox19.Controls.Add(Me.TextBox40)
        Me.GroupBox19.Controls.Add(Me.oklabel)
        Me.GroupBox19.Controls.Add(Me.Label20)
        Me.GroupBox19.Location = New System.Drawing.Point(9, 263)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(565, 98)
        Me.GroupBox19.TabIndex = 186
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Status and Calculations"
        '
        'callab
        '
        Me.callab.AutoSize = True
        Me.callab.BackColor = System.Drawing.Color.Transparent
        Me.callab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.callab.Location = New System.Drawing.Point(273, 45)
        Me.callab.Name = "callab"
        Me.callab.Size = New System.Drawing.Size(155, 16)
        Me.callab.TabIndex = 180
        Me.callab.Text = "Calculated Bobbin Width"
        '
        'calculatebobbinwidth
        '
        Me.calculatebobbinwidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calculatebobbinwidth.Enabled = False
        Me.calculatebobbinwidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calculatebobbinwidth.ForeColor = System.Drawing.Color.Black
        Me.calculatebobbinwidth.Location = New System.Drawing.Point(444, 40)
        Me.calculatebobbinwidth.Name = "calculatebobbinwidth"
        Me.calculatebobbinwidth.Size = New System.Drawing.Size(60, 22)
        Me.calculatebobbinwidth.TabIndex = 0
        Me.calculatebobbinwidth.TabStop = False
        Me.calculatebobbinwidth.Text = "4"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(273, 20)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(165, 16)
        Me.Label86.TabIndex = 178
        Me.Label86.Text = "Calculated Wire/Pitch Size"
        '
        'calculatedwiresize
        '
        Me.calculatedwiresize.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calculatedwiresize.Enabled = False
        Me.calculatedwiresize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calculatedwiresize.ForeColor = System.Drawing.Color.Black
        Me.calculatedwiresize.Location = New System.Drawing.Point(444, 15)
        Me.calculatedwiresize.Name = "calculatedwiresize"
        Me.calculatedwiresize.Size = New System.Drawing.Size(60, 22)
        Me.calculatedwiresize.TabIndex = 0
        Me.calculatedwiresize.TabStop = False
        Me.calculatedwiresize.Text = "4"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.White
        Me.GroupBox13.Controls.Add(Me.editing)
        Me.GroupBox13.Controls.Add(Me.DisengageMotors)
        Me.GroupBox13.Controls.Add(Me.CheckBox3)
        Me.GroupBox13.Controls.Add(Me.Label83)
        Me.GroupBox13.Controls.Add(Me.bobbinjogrev)
        Me.GroupBox13.Controls.Add(Me.Label84)
        Me.GroupBox13.Controls.Add(Me.Label82)
        Me.GroupBox13.Controls.Add(Me.Label81)
        Me.GroupBox13.Controls.Add(Me.Label80)
        Me.GroupBox13.Controls.Add(Me.Label79)
        Me.GroupBox13.Controls.Add(Me.Label72)
        Me.GroupBox13.Controls.Add(Me.forwardbobbinjog)
        Me.GroupBox13.Controls.Add(Me.reversebobbinjog)
        Me.GroupBox13.Controls.Add(Me.homeit)
        Me.GroupBox13.Controls.Add(Me.Button18)
        Me.GroupBox13.Controls.Add(Me.Button21)
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.Controls.Add(Me.msover)
        Me.GroupBox13.Controls.Add(Me.Button12)
        Me.GroupBox13.Controls.Add(Me.Button25)
        Me.GroupBox13.Controls.Add(Me.Label115)
        Me.GroupBox13.Controls.Add(Me.Button24)
        Me.GroupBox13.Controls.Add(Me.TextBox39)
        Me.GroupBox13.Controls.Add(Me.Label116)
        Me.GroupBox13.Controls.Add(Me.Button19)
        Me.GroupBox13.ForeColor = System.Drawing.Color.Black
        Me.GroupBox13.Location = New System.Drawing.Point(9, 371)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(565, 153)
        Me.GroupBox13.TabIndex = 19
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Controls"
        '
        'editing
        '
        Me.editing.AutoSize = True
        Me.editing.BackColor = System.Drawing.Color.Red
        Me.editing.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editing.ForeColor = System.Drawing.Color.White
        Me.editing.Location = New System.Drawing.Point(6, 19)
        Me.editing.Name = "editing"
        Me.editing.Size = New System.Drawing.Size(400, 124)
        Me.editing.TabIndex = 197
        Me.editing.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "After editing value,                       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please press return key ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.editing.Visible = False
        '
        'DisengageMotors
        '
        Me.DisengageMotors.Location = New System.Drawing.Point(13, 19)
        Me.DisengageMotors.Name = "DisengageMotors"
        Me.DisengageMotors.Size = New System.Drawing.Size(68, 44)
        Me.DisengageMotors.TabIndex = 0
        Me.DisengageMotors.Text = "Disengage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Motors"
        Me.DisengageMotors.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(45, 132)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(238, 17)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.TabStop = False
        Me.CheckBox3.Text = "Increment counters when jog buttons clicked"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(254, 117)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(32, 13)
        Me.Label82.TabIndex = 193
        Me.Label82.Text = "Right"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(204, 117)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(25, 13)
        Me.Label81.TabIndex = 192
        Me.Label81.Text = "Left"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(65, 117)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(45, 13)
        Me.Label80.TabIndex = 191
        Me.Label80.Text = "Forward"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(10, 117)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(47, 13)
        Me.Label79.TabIndex = 190
        Me.Label79.Text = "Reverse"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(114, 79)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(70, 26)
        Me.Label72.TabIndex = 189
        Me.Label72.Text = "Bobbin Motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jog Buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(297, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 26)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Feeder Arm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jog Buttons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LoadSaveBobbin
        '
        Me.LoadSaveBobbin.BackColor = System.Drawing.Color.White
        Me.LoadSaveBobbin.Controls.Add(Me.Button55)
        Me.LoadSaveBobbin.Controls.Add(Me.ComboBox3)
        Me.LoadSaveBobbin.Controls.Add(Me.Button33)
        Me.LoadSaveBobbin.Controls.Add(Me.rampeachlayer)
        Me.LoadSaveBobbin.Controls.Add(Me.GroupBox8)
        Me.LoadSaveBobbin.Controls.Add(Me.GroupBox6)
        Me.LoadSaveBobbin.Controls.Add(Me.CheckBox2)
        Me.LoadSaveBobbin.Controls.Add(Me.notes)
        Me.LoadSaveBobbin.Controls.Add(Me.pauseatendofeachlayer)
        Me.LoadSaveBobbin.Controls.Add(Me.GroupBox7)
        Me.LoadSaveBobbin.Controls.Add(Me.Button11)
        Me.LoadSaveBobbin.Controls.Add(Me.Button9)
        Me.LoadSaveBobbin.Controls.Add(Me.ComboBox1)
        Me.LoadSaveBobbin.Controls.Add(Me.GroupBox28)
        Me.LoadSaveBobbin.Controls.Add(Me.GroupBox31)
        Me.LoadSaveBobbin.ForeColor = System.Drawing.Color.Black
        Me.LoadSaveBobbin.Location = New System.Drawing.Point(587, 11)
        Me.LoadSaveBobbin.Name = "LoadSaveBobbin"
        Me.LoadSaveBobbin.Size = New System.Drawing.Size(295, 377)
        Me.LoadSaveBobbin.TabIndex = 162
        Me.LoadSaveBobbin.TabStop = False
        Me.LoadSaveBobbin.Text = "Load/Save Bobbin"
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.SteelBlue
        Me.Button55.ForeColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(212, 351)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(66, 25)
        Me.Button55.TabIndex = 183
        Me.Button55.Text = "Help"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.Black
        Me.Button33.Location = New System.Drawing.Point(137, 43)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(144, 22)
        Me.Button33.TabIndex = 0
        Me.Button33.TabStop = False
        Me.Button33.Text = "Populate Default Pickups"
        Me.Button33.UseVisualStyleBackColor = False
        Me.Button33.Visible = False
        '
        'notes
        '
        Me.notes.BackColor = System.Drawing.Color.LemonChiffon
        Me.notes.Location = New System.Drawing.Point(8, 69)
        Me.notes.Multiline = True
        Me.notes.Name = "notes"
        Me.notes.ReadOnly = True
        Me.notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.notes.Size = New System.Drawing.Size(272, 45)
        Me.notes.TabIndex = 0
        Me.notes.TabStop = False
        Me.notes.Text = "Enter any notes in this box and click Save." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will save as a note against the sele" & _
            "cted bobbin."
        '
        'Realtime
        '
        Me.Realtime.Controls.Add(Me.allowtabbing)
        Me.Realtime.Controls.Add(Me.Label124)
        Me.Realtime.Controls.Add(Me.Label122)
        Me.Realtime.Controls.Add(Me.Label6)
        Me.Realtime.Controls.Add(Me.Label121)
        Me.Realtime.Controls.Add(Me.Label120)
        Me.Realtime.Controls.Add(Me.Label113)
        Me.Realtime.Controls.Add(Me.RichTextBox1)
        Me.Realtime.Controls.Add(Me.tempADFPOS)
        Me.Realtime.Controls.Add(Me.TextBox10)
        Me.Realtime.Controls.Add(Me.feedertrue)
        Me.Realtime.Controls.Add(Me.pauseypulse)
        Me.Realtime.Controls.Add(Me.TextBox12)
        Me.Realtime.Controls.Add(Me.Ytotalpulses)
        Me.Realtime.Controls.Add(Me.pitchcalcit)
        Me.Realtime.Controls.Add(Me.temptext)
        Me.Realtime.Controls.Add(Me.Label102)
        Me.Realtime.Controls.Add(Me.Pulselay)
        Me.Realtime.Controls.Add(Me.CheckBox8)
        Me.Realtime.Controls.Add(Me.Label7)
    End Sub

End Class
