Partial Class frmUSB
        Inherits System.Windows.Forms.Form

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart5()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUSB))
            Me.HomeKeyMap.Items.AddRange(New Object() {"Not Used", "LButton", "RButton", "Cancel", "MButton", "Not Used", "Not Used", "Not Used", "Back", "Tab", "Not Used", "Not Used", "Clear", "Return", "Not Used", "Not Used", "Shift", "Control", "Menu", "Pause", "Capital", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Escape", "Not Used", "Not Used", "Not Used", "Not Used", "Space", "PageUp", "PageDown", "End", "Home", "Left", "Up", "Right", "Down", "Select", "Print", "Execute", "Snapshot", "Insert", "Delete", "Help", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Numpad0", "Numpad1", "Numpad2", "Numpad3", "Numpad4", "Numpad5", "Numpad6", "Numpad7", "Numpad8", "Numpad9", "Multiply", "Add", "Separator", "Subtract", "Decimal", "Divide", "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "F13", "F14", "F15", "F16", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used"})
            Me.HomeKeyMap.Location = New System.Drawing.Point(538, 168)
            Me.HomeKeyMap.Name = "HomeKeyMap"
            Me.HomeKeyMap.Size = New System.Drawing.Size(108, 28)
            Me.HomeKeyMap.TabIndex = 0
            '
            'PauseKeyMap
            '
            Me.PauseKeyMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.PauseKeyMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.PauseKeyMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.PauseKeyMap.FormattingEnabled = True
            Me.PauseKeyMap.Items.AddRange(New Object() {"Not Used", "LButton", "RButton", "Cancel", "MButton", "Not Used", "Not Used", "Not Used", "Back", "Tab", "Not Used", "Not Used", "Clear", "Return", "Not Used", "Not Used", "Shift", "Control", "Menu", "Pause", "Capital", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Escape", "Not Used", "Not Used", "Not Used", "Not Used", "Space", "PageUp", "PageDown", "End", "Home", "Left", "Up", "Right", "Down", "Select", "Print", "Execute", "Snapshot", "Insert", "Delete", "Help", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Numpad0", "Numpad1", "Numpad2", "Numpad3", "Numpad4", "Numpad5", "Numpad6", "Numpad7", "Numpad8", "Numpad9", "Multiply", "Add", "Separator", "Subtract", "Decimal", "Divide", "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "F13", "F14", "F15", "F16", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used"})
            Me.PauseKeyMap.Location = New System.Drawing.Point(402, 168)
            Me.PauseKeyMap.Name = "PauseKeyMap"
            Me.PauseKeyMap.Size = New System.Drawing.Size(108, 28)
            Me.PauseKeyMap.TabIndex = 0
            '
            'StopKeyMap
            '
            Me.StopKeyMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.StopKeyMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.StopKeyMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.StopKeyMap.FormattingEnabled = True
            Me.StopKeyMap.Items.AddRange(New Object() {"Not Used", "LButton", "RButton", "Cancel", "MButton", "Not Used", "Not Used", "Not Used", "Back", "Tab", "Not Used", "Not Used", "Clear", "Return", "Not Used", "Not Used", "Shift", "Control", "Menu", "Pause", "Capital", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Escape", "Not Used", "Not Used", "Not Used", "Not Used", "Space", "PageUp", "PageDown", "End", "Home", "Left", "Up", "Right", "Down", "Select", "Print", "Execute", "Snapshot", "Insert", "Delete", "Help", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Numpad0", "Numpad1", "Numpad2", "Numpad3", "Numpad4", "Numpad5", "Numpad6", "Numpad7", "Numpad8", "Numpad9", "Multiply", "Add", "Separator", "Subtract", "Decimal", "Divide", "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "F13", "F14", "F15", "F16", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used"})
            Me.StopKeyMap.Location = New System.Drawing.Point(252, 168)
            Me.StopKeyMap.Name = "StopKeyMap"
            Me.StopKeyMap.Size = New System.Drawing.Size(108, 28)
            Me.StopKeyMap.TabIndex = 0
            '
            'StartKeyMap
            '
            Me.StartKeyMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.StartKeyMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.StartKeyMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.StartKeyMap.FormattingEnabled = True
            Me.StartKeyMap.Items.AddRange(New Object() {"Not Used", "LButton", "RButton", "Cancel", "MButton", "Not Used", "Not Used", "Not Used", "Back", "Tab", "Not Used", "Not Used", "Clear", "Return", "Not Used", "Not Used", "Shift", "Control", "Menu", "Pause", "Capital", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Escape", "Not Used", "Not Used", "Not Used", "Not Used", "Space", "PageUp", "PageDown", "End", "Home", "Left", "Up", "Right", "Down", "Select", "Print", "Execute", "Snapshot", "Insert", "Delete", "Help", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Numpad0", "Numpad1", "Numpad2", "Numpad3", "Numpad4", "Numpad5", "Numpad6", "Numpad7", "Numpad8", "Numpad9", "Multiply", "Add", "Separator", "Subtract", "Decimal", "Divide", "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "F13", "F14", "F15", "F16", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used"})
            Me.StartKeyMap.Location = New System.Drawing.Point(116, 168)
            Me.StartKeyMap.Name = "StartKeyMap"
            Me.StartKeyMap.Size = New System.Drawing.Size(108, 28)
            Me.StartKeyMap.TabIndex = 0
            '
            'RightKeyMap
            '
            Me.RightKeyMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.RightKeyMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.RightKeyMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.RightKeyMap.FormattingEnabled = True
            Me.RightKeyMap.Items.AddRange(New Object() {"Not Used", "LButton", "RButton", "Cancel", "MButton", "Not Used", "Not Used", "Not Used", "Back", "Tab", "Not Used", "Not Used", "Clear", "Return", "Not Used", "Not Used", "Shift", "Control", "Menu", "Pause", "Capital", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Escape", "Not Used", "Not Used", "Not Used", "Not Used", "Space", "PageUp", "PageDown", "End", "Home", "Left", "Up", "Right", "Down", "Select", "Print", "Execute", "Snapshot", "Insert", "Delete", "Help", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Numpad0", "Numpad1", "Numpad2", "Numpad3", "Numpad4", "Numpad5", "Numpad6", "Numpad7", "Numpad8", "Numpad9", "Multiply", "Add", "Separator", "Subtract", "Decimal", "Divide", "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "F13", "F14", "F15", "F16", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used"})
            Me.RightKeyMap.Location = New System.Drawing.Point(538, 321)
            Me.RightKeyMap.Name = "RightKeyMap"
            Me.RightKeyMap.Size = New System.Drawing.Size(99, 28)
            Me.RightKeyMap.TabIndex = 0
            '
            'LeftKeyMap
            '
            Me.LeftKeyMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.LeftKeyMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.LeftKeyMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LeftKeyMap.FormattingEnabled = True
            Me.LeftKeyMap.Items.AddRange(New Object() {"Not Used", "LButton", "RButton", "Cancel", "MButton", "Not Used", "Not Used", "Not Used", "Back", "Tab", "Not Used", "Not Used", "Clear", "Return", "Not Used", "Not Used", "Shift", "Control", "Menu", "Pause", "Capital", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Escape", "Not Used", "Not Used", "Not Used", "Not Used", "Space", "PageUp", "PageDown", "End", "Home", "Left", "Up", "Right", "Down", "Select", "Print", "Execute", "Snapshot", "Insert", "Delete", "Help", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Numpad0", "Numpad1", "Numpad2", "Numpad3", "Numpad4", "Numpad5", "Numpad6", "Numpad7", "Numpad8", "Numpad9", "Multiply", "Add", "Separator", "Subtract", "Decimal", "Divide", "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12", "F13", "F14", "F15", "F16", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used", "Not Used"})
            Me.LeftKeyMap.Location = New System.Drawing.Point(402, 321)
            Me.LeftKeyMap.Name = "LeftKeyMap"
            Me.LeftKeyMap.Size = New System.Drawing.Size(108, 28)
            Me.LeftKeyMap.TabIndex = 0
            '
            'rightpic
            '
            Me.rightpic.Image = My.Resources.Resources.rightarrow
            Me.rightpic.Location = New System.Drawing.Point(568, 261)
            Me.rightpic.Name = "rightpic"
            Me.rightpic.Size = New System.Drawing.Size(48, 46)
            Me.rightpic.TabIndex = 196
            Me.rightpic.TabStop = False
            '
            'leftpic
            '
            Me.leftpic.Image = My.Resources.Resources.leftarrow
            Me.leftpic.Location = New System.Drawing.Point(432, 261)
            Me.leftpic.Name = "leftpic"
            Me.leftpic.Size = New System.Drawing.Size(48, 46)
            Me.leftpic.TabIndex = 195
            Me.leftpic.TabStop = False
            '
            'forwardpic
            '
            Me.forwardpic.Image = My.Resources.Resources.downarrow
            Me.forwardpic.Location = New System.Drawing.Point(282, 261)
            Me.forwardpic.Name = "forwardpic"
            Me.forwardpic.Size = New System.Drawing.Size(48, 46)
            Me.forwardpic.TabIndex = 194
            Me.forwardpic.TabStop = False
            '
            'reversepic
            '
            Me.reversepic.Image = My.Resources.Resources.uparrow
            Me.reversepic.Location = New System.Drawing.Point(146, 261)
            Me.reversepic.Name = "reversepic"
            Me.reversepic.Size = New System.Drawing.Size(48, 46)
            Me.reversepic.TabIndex = 193
            Me.reversepic.TabStop = False
            '
            'homepic
            '
            Me.homepic.Image = My.Resources.Resources.home
            Me.homepic.Location = New System.Drawing.Point(538, 107)
            Me.homepic.Name = "homepic"
            Me.homepic.Size = New System.Drawing.Size(108, 42)
            Me.homepic.TabIndex = 192
            Me.homepic.TabStop = False
            '
            'pausepic
            '
            Me.pausepic.Image = My.Resources.Resources.pause
            Me.pausepic.Location = New System.Drawing.Point(402, 107)
            Me.pausepic.Name = "pausepic"
            Me.pausepic.Size = New System.Drawing.Size(108, 42)
            Me.pausepic.TabIndex = 191
            Me.pausepic.TabStop = False
            '
            'stoppic
            '
            Me.stoppic.Image = My.Resources.Resources._stop
            Me.stoppic.Location = New System.Drawing.Point(252, 107)
            Me.stoppic.Name = "stoppic"
            Me.stoppic.Size = New System.Drawing.Size(108, 42)
            Me.stoppic.TabIndex = 190
            Me.stoppic.TabStop = False
            '
            'startpic
            '
            Me.startpic.Image = My.Resources.Resources.start
            Me.startpic.Location = New System.Drawing.Point(116, 107)
            Me.startpic.Name = "startpic"
            Me.startpic.Size = New System.Drawing.Size(108, 42)
            Me.startpic.TabIndex = 189
            Me.startpic.TabStop = False
            '
            'Settings
            '
            Me.Settings.BackColor = System.Drawing.Color.Black
            Me.Settings.Controls.Add(Me.GroupBox25)
            Me.Settings.Controls.Add(Me.GroupBox24)
            Me.Settings.Controls.Add(Me.GroupBox23)
            Me.Settings.Controls.Add(Me.Label12)
            Me.Settings.Controls.Add(Me.GroupBox21)
            Me.Settings.Controls.Add(Me.GroupBox20)
            Me.Settings.Location = New System.Drawing.Point(4, 22)
            Me.Settings.Name = "Settings"
            Me.Settings.Padding = New System.Windows.Forms.Padding(3)
            Me.Settings.Size = New System.Drawing.Size(898, 534)
            Me.Settings.TabIndex = 5
            Me.Settings.Text = "Settings/Diagnostics"
            '
            'GroupBox25
            '
            Me.GroupBox25.BackColor = System.Drawing.Color.White
            Me.GroupBox25.Controls.Add(Me.Button31)
            Me.GroupBox25.Controls.Add(Me.Button29)
            Me.GroupBox25.Controls.Add(Me.Button3)
            Me.GroupBox25.Controls.Add(Me.Button30)
            Me.GroupBox25.ForeColor = System.Drawing.Color.Black
            Me.GroupBox25.Location = New System.Drawing.Point(423, 431)
            Me.GroupBox25.Name = "GroupBox25"
            Me.GroupBox25.Size = New System.Drawing.Size(221, 90)
            Me.GroupBox25.TabIndex = 6
            Me.GroupBox25.TabStop = False
            Me.GroupBox25.Text = "Change Colours"
            '
            'Button31
            '
            Me.Button31.BackColor = System.Drawing.SystemColors.ControlLight
            Me.Button31.ForeColor = System.Drawing.Color.Black
            Me.Button31.Location = New System.Drawing.Point(61, 41)
            Me.Button31.Name = "Button31"
            Me.Button31.Size = New System.Drawing.Size(79, 20)
            Me.Button31.TabIndex = 189
            Me.Button31.Text = "Border"
            Me.Button31.UseVisualStyleBackColor = False
            '
            'Button29
            '
            Me.Button29.BackColor = System.Drawing.SystemColors.ControlLight
            Me.Button29.ForeColor = System.Drawing.Color.Black
            Me.Button29.Location = New System.Drawing.Point(106, 17)
            Me.Button29.Name = "Button29"
            Me.Button29.Size = New System.Drawing.Size(79, 20)
            Me.Button29.TabIndex = 188
            Me.Button29.Text = "Foreground"
            Me.Button29.UseVisualStyleBackColor = False
            '
            'Button3
            '
            Me.Button3.BackColor = System.Drawing.SystemColors.ControlLight
            Me.Button3.ForeColor = System.Drawing.Color.Black
            Me.Button3.Location = New System.Drawing.Point(25, 64)
            Me.Button3.Name = "Button3"
            Me.Button3.Size = New System.Drawing.Size(150, 20)
            Me.Button3.TabIndex = 187
            Me.Button3.Text = "Reset to Default"
            Me.Button3.UseVisualStyleBackColor = False
            '
            'Button30
            '
            Me.Button30.BackColor = System.Drawing.SystemColors.ControlLight
            Me.Button30.ForeColor = System.Drawing.Color.Black
            Me.Button30.Location = New System.Drawing.Point(12, 17)
            Me.Button30.Name = "Button30"
            Me.Button30.Size = New System.Drawing.Size(79, 20)
            Me.Button30.TabIndex = 186
            Me.Button30.Text = " Background"
            Me.Button30.UseVisualStyleBackColor = False
            '
            'GroupBox24
            '
            Me.GroupBox24.BackColor = System.Drawing.Color.White
            Me.GroupBox24.Controls.Add(Me.Label77)
            Me.GroupBox24.Controls.Add(Me.Button28)
            Me.GroupBox24.Controls.Add(Me.Button58)
            Me.GroupBox24.ForeColor = System.Drawing.Color.Black
            Me.GroupBox24.Location = New System.Drawing.Point(16, 431)
            Me.GroupBox24.Name = "GroupBox24"
            Me.GroupBox24.Size = New System.Drawing.Size(401, 90)
            Me.GroupBox24.TabIndex = 5
            Me.GroupBox24.TabStop = False
            Me.GroupBox24.Text = "Firmware"
            '
            'Button28
            '
            Me.Button28.BackColor = System.Drawing.Color.Gainsboro
            Me.Button28.ForeColor = System.Drawing.Color.Black
            Me.Button28.Location = New System.Drawing.Point(24, 20)
            Me.Button28.Name = "Button28"
            Me.Button28.Size = New System.Drawing.Size(108, 27)
            Me.Button28.TabIndex = 0
            Me.Button28.Text = "Firmware"
            Me.Button28.UseVisualStyleBackColor = False
            '
            'Button58
            '
            Me.Button58.BackColor = System.Drawing.Color.SteelBlue
            Me.Button58.ForeColor = System.Drawing.Color.White
            Me.Button58.Location = New System.Drawing.Point(314, 17)
            Me.Button58.Name = "Button58"
            Me.Button58.Size = New System.Drawing.Size(66, 25)
            Me.Button58.TabIndex = 205
            Me.Button58.Text = "Help"
            Me.Button58.UseVisualStyleBackColor = False
            '
            'GroupBox23
            '
            Me.GroupBox23.BackColor = System.Drawing.Color.White
            Me.GroupBox23.Controls.Add(Me.Label76)
            Me.GroupBox23.Controls.Add(Me.LinkLabel2)
            Me.GroupBox23.Controls.Add(Me.PictureBox8)
            Me.GroupBox23.ForeColor = System.Drawing.Color.Black
            Me.GroupBox23.Location = New System.Drawing.Point(650, 431)
            Me.GroupBox23.Name = "GroupBox23"
            Me.GroupBox23.Size = New System.Drawing.Size(229, 90)
            Me.GroupBox23.TabIndex = 4
            Me.GroupBox23.TabStop = False
            Me.GroupBox23.Text = "Info"
            '
            'Label76
            '
            Me.Label76.AutoSize = True
            Me.Label76.Location = New System.Drawing.Point(71, 70)
            Me.Label76.Name = "Label76"
            Me.Label76.Size = New System.Drawing.Size(78, 13)
            Me.Label76.TabIndex = 166
            Me.Label76.Text = "Copyright 2016"
            '
            'LinkLabel2
            '
            Me.LinkLabel2.AutoSize = True
            Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.LinkLabel2.Location = New System.Drawing.Point(45, 9)
            Me.LinkLabel2.Name = "LinkLabel2"
            Me.LinkLabel2.Size = New System.Drawing.Size(145, 18)
            Me.LinkLabel2.TabIndex = 165
            Me.LinkLabel2.TabStop = True
            Me.LinkLabel2.Text = "http://www.windermaker.example"
            '
            'PictureBox8
            '
            Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
            Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
            Me.PictureBox8.InitialImage = CType(resources.GetObject("PictureBox8.InitialImage"), System.Drawing.Image)
            Me.PictureBox8.Location = New System.Drawing.Point(41, 30)
            Me.PictureBox8.Name = "PictureBox8"
            Me.PictureBox8.Size = New System.Drawing.Size(160, 39)
            Me.PictureBox8.TabIndex = 164
            Me.PictureBox8.TabStop = False
            '
            'Label12
            '
            Me.Label12.AutoSize = True
            Me.Label12.BackColor = System.Drawing.Color.White
            Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label12.ForeColor = System.Drawing.Color.Red
            Me.Label12.Location = New System.Drawing.Point(85, 9)
            Me.Label12.Name = "Label12"
            Me.Label12.Size = New System.Drawing.Size(682, 24)
            Me.Label12.TabIndex = 2
            Me.Label12.Text = "Please do not touch these settings unless you know what you are doing."
            '
            'GroupBox21
            '
            Me.GroupBox21.BackColor = System.Drawing.Color.White
            Me.GroupBox21.Controls.Add(Me.Label101)
            Me.GroupBox21.Controls.Add(Me.xddscalcMSB)
            Me.GroupBox21.Controls.Add(Me.Label98)
            Me.GroupBox21.Controls.Add(Me.Label95)
            Me.GroupBox21.Controls.Add(Me.yddscalcMSB)
            Me.GroupBox21.Controls.Add(Me.YssFreqRAWMSB)
            Me.GroupBox21.Controls.Add(Me.Label94)
            Me.GroupBox21.Controls.Add(Me.XssFreqRAWMSB)
            Me.GroupBox21.Controls.Add(Me.Label89)
            Me.GroupBox21.Controls.Add(Me.Label75)
            Me.GroupBox21.Controls.Add(Me.basespeed)
            Me.GroupBox21.Controls.Add(Me.Label14)
            Me.GroupBox21.Controls.Add(Me.Label71)
            Me.GroupBox21.Controls.Add(Me.rawrpm)
            Me.GroupBox21.Controls.Add(Me.Label15)
            Me.GroupBox21.Controls.Add(Me.datacalc)
            Me.GroupBox21.Controls.Add(Me.XssFreq)
            Me.GroupBox21.Controls.Add(Me.TextBox1)
            Me.GroupBox21.Controls.Add(Me.Label27)
            Me.GroupBox21.Controls.Add(Me.X_Speed)
            Me.GroupBox21.Controls.Add(Me.xddscalc)
            Me.GroupBox21.Controls.Add(Me.Label30)
            Me.GroupBox21.Controls.Add(Me.XssFreqRAW)
            Me.GroupBox21.Controls.Add(Me.Label31)
            Me.GroupBox21.Controls.Add(Me.Label45)
            Me.GroupBox21.Controls.Add(Me.Label47)
            Me.GroupBox21.Controls.Add(Me.xpulses)
        End Sub
End Class
