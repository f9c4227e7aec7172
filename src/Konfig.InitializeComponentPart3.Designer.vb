Partial Public Class Konfig
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'GroupBox17
        '
        Me.GroupBox17.Text = "Own network"
        Me.ToolTip1.SetToolTip(Me.GroupBox17, "IP address of the own PC (leave blank for default)")
        '
        'AdrrListbox
        '
        Me.AdrrListbox.BackColor = System.Drawing.SystemColors.Window
        Me.AdrrListbox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AdrrListbox.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!)
        Me.AdrrListbox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AdrrListbox.FormattingEnabled = True
        Me.AdrrListbox.HorizontalScrollbar = True
        Me.AdrrListbox.ItemHeight = 15
        Me.AdrrListbox.Location = New System.Drawing.Point(388, 19)
        Me.AdrrListbox.Name = "AdrrListbox"
        Me.AdrrListbox.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.AdrrListbox.Size = New System.Drawing.Size(150, 77)
        Me.AdrrListbox.TabIndex = 424
        Me.ToolTip1.SetToolTip(Me.AdrrListbox, "Syslog")
        '
        'OwnTCP
        '
        Me.OwnTCP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OwnTCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OwnTCP.Location = New System.Drawing.Point(97, 28)
        Me.OwnTCP.Name = "OwnTCP"
        Me.OwnTCP.Size = New System.Drawing.Size(136, 20)
        Me.OwnTCP.TabIndex = 167
        Me.ToolTip1.SetToolTip(Me.OwnTCP, "IP-Address of the agent phone, only necessary with hot-desking ")
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(296, 19)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(86, 13)
        Me.Label45.TabIndex = 69
        Me.Label45.Text = "IP adapter found"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(9, 31)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 17)
        Me.Label32.TabIndex = 66
        Me.Label32.Text = "own IP address"
        Me.Label32.UseCompatibleTextRendering = True
        '
        'Manual2WQ
        '
        Me.Manual2WQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Manual2WQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Manual2WQ.Location = New System.Drawing.Point(290, 243)
        Me.Manual2WQ.Name = "Manual2WQ"
        Me.Manual2WQ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Manual2WQ.Size = New System.Drawing.Size(207, 20)
        Me.Manual2WQ.TabIndex = 177
        Me.Manual2WQ.Text = "No manual login/out "
        Me.Manual2WQ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Manual2WQ, "If checked a click on the Avatar will not toggle group status of the 2nd WQ")
        Me.Manual2WQ.UseVisualStyleBackColor = True
        '
        'Speeddial
        '
        Me.Speeddial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Speeddial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Speeddial.Location = New System.Drawing.Point(110, 21)
        Me.Speeddial.Name = "Speeddial"
        Me.Speeddial.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Speeddial.Size = New System.Drawing.Size(61, 20)
        Me.Speeddial.TabIndex = 170
        Me.Speeddial.Text = "Enable Speed-dial "
        Me.Speeddial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Speeddial, "If checked the Speed-dial Window  can be used")
        Me.Speeddial.UseVisualStyleBackColor = True
        '
        'SDforeground
        '
        Me.SDforeground.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SDforeground.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SDforeground.Location = New System.Drawing.Point(317, 21)
        Me.SDforeground.Name = "SDforeground"
        Me.SDforeground.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SDforeground.Size = New System.Drawing.Size(175, 20)
        Me.SDforeground.TabIndex = 173
        Me.SDforeground.Text = "SD keys always in foreground"
        Me.SDforeground.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.SDforeground, "Speed-dial key is forced to b ein foreground")
        Me.SDforeground.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(4, 19)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 25)
        Me.Button4.TabIndex = 171
        Me.Button4.Text = "Speed-dial path"
        Me.ToolTip1.SetToolTip(Me.Button4, "Path where the Speed-dial setup is stored (blank = default)")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'SpeedPath
        '
        Me.SpeedPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeedPath.Location = New System.Drawing.Point(4, 50)
        Me.SpeedPath.Name = "SpeedPath"
        Me.SpeedPath.Size = New System.Drawing.Size(484, 20)
        Me.SpeedPath.TabIndex = 171
        Me.ToolTip1.SetToolTip(Me.SpeedPath, "Path where the Speed-dial setup is stored (blank = default)")
        '
        'PublicSD
        '
        Me.PublicSD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PublicSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PublicSD.Location = New System.Drawing.Point(180, 21)
        Me.PublicSD.Name = "PublicSD"
        Me.PublicSD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PublicSD.Size = New System.Drawing.Size(131, 20)
        Me.PublicSD.TabIndex = 172
        Me.PublicSD.Text = "Allow public key setup"
        Me.PublicSD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.PublicSD, "If checked this user can modify public shared speed-dial keys")
        Me.PublicSD.UseVisualStyleBackColor = True
        '
        'Back_Color
        '
        Me.Back_Color.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Back_Color.Location = New System.Drawing.Point(108, 7)
        Me.Back_Color.Name = "Back_Color"
        Me.Back_Color.Size = New System.Drawing.Size(58, 25)
        Me.Back_Color.TabIndex = 183
        Me.Back_Color.Text = "Restore"
        Me.ToolTip1.SetToolTip(Me.Back_Color, "Set the defaul color (click on Preview for setting other colours)")
        Me.Back_Color.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Dark)
        Me.GroupBox18.Controls.Add(Me.Idle_BGD)
        Me.GroupBox18.Controls.Add(Me.ColorAgent)
        Me.GroupBox18.Controls.Add(Me.Back_Color)
        Me.GroupBox18.Location = New System.Drawing.Point(10, 304)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(260, 145)
        Me.GroupBox18.TabIndex = 176
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Coulor Agent Table"
        Me.ToolTip1.SetToolTip(Me.GroupBox18, "The default colour of list of the agents is white character on black background " &
        "for all status. If checked the Agent list shows status in different colours (for" &
        " example green for idle status).")
        '
        'Dark
        '
        Me.Dark.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Dark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dark.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Dark.ForeColor = System.Drawing.Color.White
        Me.Dark.Location = New System.Drawing.Point(183, 12)
        Me.Dark.Name = "Dark"
        Me.Dark.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Dark.Size = New System.Drawing.Size(69, 20)
        Me.Dark.TabIndex = 186
        Me.Dark.Text = "Dark"
        Me.Dark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Dark, "Dark Background")
        Me.Dark.UseVisualStyleBackColor = False
        '
        'Idle_BGD
        '
        Me.Idle_BGD.BackColor = System.Drawing.SystemColors.Control
        Me.Idle_BGD.Controls.Add(Me.Sample_group)
        Me.Idle_BGD.Controls.Add(Me.Sample_busy)
        Me.Idle_BGD.Controls.Add(Me.Sample_pres)
        Me.Idle_BGD.Controls.Add(Me.Sample_ring)
        Me.Idle_BGD.Controls.Add(Me.Sample_idle)
        Me.Idle_BGD.Location = New System.Drawing.Point(6, 36)
        Me.Idle_BGD.Name = "Idle_BGD"
        Me.Idle_BGD.Size = New System.Drawing.Size(246, 104)
        Me.Idle_BGD.TabIndex = 185
        Me.Idle_BGD.TabStop = False
        Me.Idle_BGD.Text = "Preview"
        Me.ToolTip1.SetToolTip(Me.Idle_BGD, "Click to change")
        '
        'Sample_group
        '
        Me.Sample_group.BackColor = System.Drawing.Color.Transparent
        Me.Sample_group.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sample_group.Location = New System.Drawing.Point(124, 73)
        Me.Sample_group.Name = "Sample_group"
        Me.Sample_group.Size = New System.Drawing.Size(112, 23)
        Me.Sample_group.TabIndex = 189
        Me.Sample_group.Text = "Not in 1st group "
        Me.Sample_group.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Sample_group, "Click for setting")
        '
        'Sample_busy
        '
        Me.Sample_busy.BackColor = System.Drawing.Color.Transparent
        Me.Sample_busy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sample_busy.Location = New System.Drawing.Point(6, 73)
        Me.Sample_busy.Name = "Sample_busy"
        Me.Sample_busy.Size = New System.Drawing.Size(112, 23)
        Me.Sample_busy.TabIndex = 188
        Me.Sample_busy.Text = "Busy Agent"
        Me.Sample_busy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Sample_busy, "Click for setting")
        '
        'Sample_pres
        '
        Me.Sample_pres.BackColor = System.Drawing.Color.Transparent
        Me.Sample_pres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sample_pres.Location = New System.Drawing.Point(124, 45)
        Me.Sample_pres.Name = "Sample_pres"
        Me.Sample_pres.Size = New System.Drawing.Size(112, 23)
        Me.Sample_pres.TabIndex = 187
        Me.Sample_pres.Text = "Presence "
        Me.Sample_pres.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Sample_pres, "Click for setting")
        '
        'Sample_ring
        '
        Me.Sample_ring.BackColor = System.Drawing.Color.Transparent
        Me.Sample_ring.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sample_ring.Location = New System.Drawing.Point(124, 16)
        Me.Sample_ring.Name = "Sample_ring"
        Me.Sample_ring.Size = New System.Drawing.Size(112, 23)
        Me.Sample_ring.TabIndex = 185
        Me.Sample_ring.Text = "Ringing Agent"
        Me.Sample_ring.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Sample_ring, "Click for setting")
        '
        'Sample_idle
        '
        Me.Sample_idle.BackColor = System.Drawing.Color.Transparent
        Me.Sample_idle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sample_idle.Location = New System.Drawing.Point(6, 45)
        Me.Sample_idle.Name = "Sample_idle"
        Me.Sample_idle.Size = New System.Drawing.Size(112, 23)
        Me.Sample_idle.TabIndex = 184
        Me.Sample_idle.Text = "Idle Agent"
        Me.Sample_idle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Sample_idle, "Click for setting")
        '
        'HideAgents
        '
        Me.HideAgents.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideAgents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideAgents.Location = New System.Drawing.Point(17, 275)
        Me.HideAgents.Name = "HideAgents"
        Me.HideAgents.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.HideAgents.Size = New System.Drawing.Size(204, 20)
        Me.HideAgents.TabIndex = 179
        Me.HideAgents.Text = "Hide Agent"
        Me.HideAgents.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.HideAgents, "If checked the agent can not show the agent list")
        Me.HideAgents.UseVisualStyleBackColor = True
        '
        'Hide2AGNT
        '
        Me.Hide2AGNT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Hide2AGNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Hide2AGNT.Location = New System.Drawing.Point(322, 16)
        Me.Hide2AGNT.Name = "Hide2AGNT"
        Me.Hide2AGNT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Hide2AGNT.Size = New System.Drawing.Size(116, 20)
        Me.Hide2AGNT.TabIndex = 178
        Me.Hide2AGNT.Text = "Hide 2nd Agent"
        Me.Hide2AGNT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Hide2AGNT, "If checked the logged and ready Agent of the 2nd WQ is invisible.")
        Me.Hide2AGNT.UseVisualStyleBackColor = True
        '
        'Hide2Avatar
        '
        Me.Hide2Avatar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Hide2Avatar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Hide2Avatar.Location = New System.Drawing.Point(177, 16)
        Me.Hide2Avatar.Name = "Hide2Avatar"
        Me.Hide2Avatar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Hide2Avatar.Size = New System.Drawing.Size(116, 20)
        Me.Hide2Avatar.TabIndex = 179
        Me.Hide2Avatar.Text = "Hide 2nd Avatar"
        Me.Hide2Avatar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Hide2Avatar, "If checked the Avatar of the 2nd WQ is invisible")
        Me.Hide2Avatar.UseVisualStyleBackColor = True
        '
        'CFUClear
        '
        Me.CFUClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CFUClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CFUClear.Location = New System.Drawing.Point(22, 26)
        Me.CFUClear.Name = "CFUClear"
        Me.CFUClear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CFUClear.Size = New System.Drawing.Size(164, 18)
        Me.CFUClear.TabIndex = 160
        Me.CFUClear.Text = "Clear CFU at Start-up"
        Me.CFUClear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CFUClear, "Clear any CFU when client starts")
        Me.CFUClear.UseVisualStyleBackColor = True
        '
        'CFUDestination
        '
        Me.CFUDestination.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CFUDestination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CFUDestination.Location = New System.Drawing.Point(133, 50)
        Me.CFUDestination.Name = "CFUDestination"
        Me.CFUDestination.Size = New System.Drawing.Size(106, 20)
        Me.CFUDestination.TabIndex = 167
        Me.ToolTip1.SetToolTip(Me.CFUDestination, "destination (number) of the CFU")
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(22, 52)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(84, 13)
        Me.Label34.TabIndex = 168
        Me.Label34.Text = "Set CFU at Stop"
        Me.ToolTip1.SetToolTip(Me.Label34, "Set a CFU at Stop, leave blank for diseable the feature")
        '
        'CFUonly
        '
        Me.CFUonly.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CFUonly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CFUonly.Location = New System.Drawing.Point(22, 78)
        Me.CFUonly.Name = "CFUonly"
        Me.CFUonly.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CFUonly.Size = New System.Drawing.Size(164, 18)
        Me.CFUonly.TabIndex = 169
        Me.CFUonly.Text = "Client CFU only"
        Me.CFUonly.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CFUonly, "The client is used just for this feature")
        Me.CFUonly.UseVisualStyleBackColor = True
        '
        'SignSynch
        '
        Me.SignSynch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SignSynch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignSynch.Location = New System.Drawing.Point(151, 67)
        Me.SignSynch.Name = "SignSynch"
        Me.SignSynch.Size = New System.Drawing.Size(61, 20)
        Me.SignSynch.TabIndex = 180
        Me.ToolTip1.SetToolTip(Me.SignSynch, "sign for docking the Braille line (for example ""&"")")
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 74)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(76, 13)
        Me.Label35.TabIndex = 172
        Me.Label35.Text = "Sign for Synch"
        Me.ToolTip1.SetToolTip(Me.Label35, "sign for docking the Braille line (for example ""&"")")
        '
        'SetupT2S
        '
        Me.SetupT2S.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetupT2S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SetupT2S.Location = New System.Drawing.Point(17, 299)
        Me.SetupT2S.Name = "SetupT2S"
        Me.SetupT2S.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SetupT2S.Size = New System.Drawing.Size(204, 20)
        Me.SetupT2S.TabIndex = 181
        Me.SetupT2S.Text = "Text to Speech"
        Me.SetupT2S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.SetupT2S, "Switch on Text to Speech (Restart application to activate change!)")
        Me.SetupT2S.UseVisualStyleBackColor = True
        '
        'NoteLab
        '
        Me.NoteLab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NoteLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NoteLab.Location = New System.Drawing.Point(17, 173)
        Me.NoteLab.Name = "NoteLab"
        Me.NoteLab.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NoteLab.Size = New System.Drawing.Size(204, 20)
        Me.NoteLab.TabIndex = 182
        Me.NoteLab.Text = "Notes"
        Me.NoteLab.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.NoteLab, "Switch on Note to call (Click on Time for manual enter)")
        Me.NoteLab.UseVisualStyleBackColor = True
        '
        'OutConn
        '
        Me.OutConn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutConn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OutConn.Location = New System.Drawing.Point(154, 122)
        Me.OutConn.Name = "OutConn"
        Me.OutConn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OutConn.Size = New System.Drawing.Size(196, 20)
        Me.OutConn.TabIndex = 181
        Me.OutConn.Text = "AutoLaunch when outgoing"
        Me.OutConn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.OutConn, "Launch when an outgoing call is connected ")
        Me.OutConn.UseVisualStyleBackColor = True
        '
        'OutbConn
        '
        Me.OutbConn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutbConn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OutbConn.Location = New System.Drawing.Point(154, 148)
        Me.OutbConn.Name = "OutbConn"
        Me.OutbConn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OutbConn.Size = New System.Drawing.Size(196, 20)
        Me.OutbConn.TabIndex = 182
        Me.OutbConn.Text = "On connect if Outbound campain"
        Me.OutbConn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OutbConn.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.OutbConn, "Launch when an outgoing call is connected by an outbound campain or IVR Job ")
        Me.OutbConn.UseVisualStyleBackColor = True
        '
        'IVRmin
        '
        Me.IVRmin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IVRmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.IVRmin.Location = New System.Drawing.Point(17, 149)
        Me.IVRmin.Name = "IVRmin"
        Me.IVRmin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.IVRmin.Size = New System.Drawing.Size(204, 20)
        Me.IVRmin.TabIndex = 183
        Me.IVRmin.Text = "Do not minimize CBR window"
        Me.IVRmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.IVRmin, "If checked the minimize button will not put the CBR window in the Taskbar")
        Me.IVRmin.UseVisualStyleBackColor = True
        '
        'IVRname1
        '
        Me.IVRname1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRname1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVRname1.Location = New System.Drawing.Point(41, 16)
        Me.IVRname1.MaxLength = 12
        Me.IVRname1.Name = "IVRname1"
        Me.IVRname1.Size = New System.Drawing.Size(90, 20)
        Me.IVRname1.TabIndex = 165
        Me.ToolTip1.SetToolTip(Me.IVRname1, "Name of the group (max 12 char.)")
        '
        'IVRpath1
        '
        Me.IVRpath1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRpath1.Location = New System.Drawing.Point(209, 16)
        Me.IVRpath1.Name = "IVRpath1"
        Me.IVRpath1.Size = New System.Drawing.Size(299, 20)
        Me.IVRpath1.TabIndex = 174
        Me.ToolTip1.SetToolTip(Me.IVRpath1, "Path where the IVR Outbound is stored (blank = default)")
        '
        'ivrtry1
        '
        Me.ivrtry1.AutoSize = True
        Me.ivrtry1.Location = New System.Drawing.Point(514, 21)
        Me.ivrtry1.Name = "ivrtry1"
        Me.ivrtry1.Size = New System.Drawing.Size(18, 13)
        Me.ivrtry1.TabIndex = 185
        Me.ivrtry1.TabStop = True
        Me.ivrtry1.Text = "try"
        Me.ToolTip1.SetToolTip(Me.ivrtry1, "Check path")
        '
        'ButtSet1
        '
        Me.ButtSet1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtSet1.Location = New System.Drawing.Point(137, 16)
        Me.ButtSet1.Name = "ButtSet1"
        Me.ButtSet1.Size = New System.Drawing.Size(37, 22)
        Me.ButtSet1.TabIndex = 183
        Me.ButtSet1.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.ButtSet1, "Set path")
        Me.ButtSet1.UseVisualStyleBackColor = True
        '
        'IVRname4
        '
        Me.IVRname4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRname4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVRname4.Location = New System.Drawing.Point(41, 93)
        Me.IVRname4.MaxLength = 12
        Me.IVRname4.Name = "IVRname4"
        Me.IVRname4.Size = New System.Drawing.Size(90, 20)
        Me.IVRname4.TabIndex = 186
        Me.ToolTip1.SetToolTip(Me.IVRname4, "Name of the group (max 12 char.)")
        '
        'IVRname3
        '
        Me.IVRname3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRname3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVRname3.Location = New System.Drawing.Point(41, 67)
        Me.IVRname3.MaxLength = 12
        Me.IVRname3.Name = "IVRname3"
        Me.IVRname3.Size = New System.Drawing.Size(90, 20)
        Me.IVRname3.TabIndex = 187
        Me.ToolTip1.SetToolTip(Me.IVRname3, "Name of the group (max 12 char.)")
        '
        'IVRname2
        '
        Me.IVRname2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRname2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVRname2.Location = New System.Drawing.Point(41, 41)
        Me.IVRname2.MaxLength = 12
        Me.IVRname2.Name = "IVRname2"
        Me.IVRname2.Size = New System.Drawing.Size(90, 20)
        Me.IVRname2.TabIndex = 188
        Me.ToolTip1.SetToolTip(Me.IVRname2, "Name of the group (max 12 char.)")
        '
        'ButtSet4
        '
        Me.ButtSet4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtSet4.Location = New System.Drawing.Point(137, 91)
        Me.ButtSet4.Name = "ButtSet4"
        Me.ButtSet4.Size = New System.Drawing.Size(37, 22)
        Me.ButtSet4.TabIndex = 189
        Me.ButtSet4.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.ButtSet4, "Set path")
        Me.ButtSet4.UseVisualStyleBackColor = True
        '
        'ButtSet3
        '
        Me.ButtSet3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtSet3.Location = New System.Drawing.Point(137, 67)
        Me.ButtSet3.Name = "ButtSet3"
        Me.ButtSet3.Size = New System.Drawing.Size(37, 22)
        Me.ButtSet3.TabIndex = 190
        Me.ButtSet3.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.ButtSet3, "Set path")
        Me.ButtSet3.UseVisualStyleBackColor = True
        '
        'ButtSet2
        '
        Me.ButtSet2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtSet2.Location = New System.Drawing.Point(137, 41)
        Me.ButtSet2.Name = "ButtSet2"
        Me.ButtSet2.Size = New System.Drawing.Size(37, 22)
        Me.ButtSet2.TabIndex = 191
        Me.ButtSet2.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.ButtSet2, "Set path")
        Me.ButtSet2.UseVisualStyleBackColor = True
        '
        'IVRpath2
        '
        Me.IVRpath2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRpath2.Location = New System.Drawing.Point(209, 41)
        Me.IVRpath2.Name = "IVRpath2"
        Me.IVRpath2.Size = New System.Drawing.Size(299, 20)
        Me.IVRpath2.TabIndex = 192
        Me.ToolTip1.SetToolTip(Me.IVRpath2, "Path where the IVR Outbound is stored (blank = default)")
        '
        'IVRpath3
        '
        Me.IVRpath3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRpath3.Location = New System.Drawing.Point(209, 67)
        Me.IVRpath3.Name = "IVRpath3"
        Me.IVRpath3.Size = New System.Drawing.Size(299, 20)
        Me.IVRpath3.TabIndex = 193
        Me.ToolTip1.SetToolTip(Me.IVRpath3, "Path where the IVR Outbound is stored (blank = default)")
        '
        'IVRpath4
        '
        Me.IVRpath4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRpath4.Location = New System.Drawing.Point(209, 93)
        Me.IVRpath4.Name = "IVRpath4"
        Me.IVRpath4.Size = New System.Drawing.Size(299, 20)
        Me.IVRpath4.TabIndex = 194
        Me.ToolTip1.SetToolTip(Me.IVRpath4, "Path where the IVR Outbound is stored (blank = default)")
        '
        'ivrtry2
        '
        Me.ivrtry2.AutoSize = True
        Me.ivrtry2.Location = New System.Drawing.Point(514, 46)
        Me.ivrtry2.Name = "ivrtry2"
        Me.ivrtry2.Size = New System.Drawing.Size(18, 13)
        Me.ivrtry2.TabIndex = 195
        Me.ivrtry2.TabStop = True
        Me.ivrtry2.Text = "try"
        Me.ToolTip1.SetToolTip(Me.ivrtry2, "Check path")
        '
        'ivrtry3
        '
        Me.ivrtry3.AutoSize = True
        Me.ivrtry3.Location = New System.Drawing.Point(514, 69)
        Me.ivrtry3.Name = "ivrtry3"
        Me.ivrtry3.Size = New System.Drawing.Size(18, 13)
        Me.ivrtry3.TabIndex = 196
        Me.ivrtry3.TabStop = True
        Me.ivrtry3.Text = "try"
        Me.ToolTip1.SetToolTip(Me.ivrtry3, "Check path")
        '
        'ivrtry4
        '
        Me.ivrtry4.AutoSize = True
        Me.ivrtry4.Location = New System.Drawing.Point(514, 96)
        Me.ivrtry4.Name = "ivrtry4"
        Me.ivrtry4.Size = New System.Drawing.Size(18, 13)
        Me.ivrtry4.TabIndex = 197
        Me.ivrtry4.TabStop = True
        Me.ivrtry4.Text = "try"
        Me.ToolTip1.SetToolTip(Me.ivrtry4, "Check path")
        '
        'DTMFx1
        '
        Me.DTMFx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx1.Location = New System.Drawing.Point(46, 38)
        Me.DTMFx1.Name = "DTMFx1"
        Me.DTMFx1.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.DTMFx1, "Description ")
        '
        'DTMFt1
        '
        Me.DTMFt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt1.Location = New System.Drawing.Point(8, 38)
        Me.DTMFt1.Name = "DTMFt1"
        Me.DTMFt1.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.DTMFt1, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFt4
        '
        Me.DTMFt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt4.Location = New System.Drawing.Point(8, 116)
        Me.DTMFt4.Name = "DTMFt4"
        Me.DTMFt4.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt4.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.DTMFt4, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx4
        '
        Me.DTMFx4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx4.Location = New System.Drawing.Point(46, 116)
        Me.DTMFx4.Name = "DTMFx4"
        Me.DTMFx4.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx4.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.DTMFx4, "Description ")
        '
        'DTMFt3
        '
        Me.DTMFt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt3.Location = New System.Drawing.Point(8, 90)
        Me.DTMFt3.Name = "DTMFt3"
        Me.DTMFt3.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt3.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.DTMFt3, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx3
        '
        Me.DTMFx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx3.Location = New System.Drawing.Point(46, 90)
        Me.DTMFx3.Name = "DTMFx3"
        Me.DTMFx3.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx3.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.DTMFx3, "Description ")
        '
        'DTMFt10
        '
        Me.DTMFt10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt10.Location = New System.Drawing.Point(8, 272)
        Me.DTMFt10.Name = "DTMFt10"
        Me.DTMFt10.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt10.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.DTMFt10, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx10
        '
        Me.DTMFx10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx10.Location = New System.Drawing.Point(46, 272)
        Me.DTMFx10.Name = "DTMFx10"
        Me.DTMFx10.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx10.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.DTMFx10, "Description ")
        '
        'DTMFt9
        '
        Me.DTMFt9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt9.Location = New System.Drawing.Point(8, 246)
        Me.DTMFt9.Name = "DTMFt9"
        Me.DTMFt9.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt9.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.DTMFt9, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx9
        '
        Me.DTMFx9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx9.Location = New System.Drawing.Point(46, 246)
        Me.DTMFx9.Name = "DTMFx9"
        Me.DTMFx9.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx9.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.DTMFx9, "Description ")
        '
        'DTMFt8
        '
        Me.DTMFt8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt8.Location = New System.Drawing.Point(8, 220)
        Me.DTMFt8.Name = "DTMFt8"
        Me.DTMFt8.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt8.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.DTMFt8, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx8
        '
        Me.DTMFx8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx8.Location = New System.Drawing.Point(46, 220)
        Me.DTMFx8.Name = "DTMFx8"
        Me.DTMFx8.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx8.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.DTMFx8, "Description ")
        '
        'DTMFt7
        '
        Me.DTMFt7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt7.Location = New System.Drawing.Point(8, 194)
        Me.DTMFt7.Name = "DTMFt7"
        Me.DTMFt7.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt7.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.DTMFt7, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx7
        '
        Me.DTMFx7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx7.Location = New System.Drawing.Point(46, 194)
        Me.DTMFx7.Name = "DTMFx7"
        Me.DTMFx7.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx7.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.DTMFx7, "Description ")
        '
        'DTMFt6
        '
        Me.DTMFt6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt6.Location = New System.Drawing.Point(8, 168)
        Me.DTMFt6.Name = "DTMFt6"
        Me.DTMFt6.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt6.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.DTMFt6, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx6
        '
        Me.DTMFx6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx6.Location = New System.Drawing.Point(46, 168)
        Me.DTMFx6.Name = "DTMFx6"
        Me.DTMFx6.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx6.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.DTMFx6, "Description ")
        '
        'DTMFt5
        '
        Me.DTMFt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt5.Location = New System.Drawing.Point(8, 142)
        Me.DTMFt5.Name = "DTMFt5"
        Me.DTMFt5.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt5.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.DTMFt5, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx5
        '
        Me.DTMFx5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx5.Location = New System.Drawing.Point(46, 142)
        Me.DTMFx5.Name = "DTMFx5"
        Me.DTMFx5.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx5.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.DTMFx5, "Description ")
        '
        'DTMFt2
        '
        Me.DTMFt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt2.Location = New System.Drawing.Point(8, 64)
        Me.DTMFt2.Name = "DTMFt2"
        Me.DTMFt2.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt2.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.DTMFt2, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx2
        '
        Me.DTMFx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx2.Location = New System.Drawing.Point(46, 64)
        Me.DTMFx2.Name = "DTMFx2"
        Me.DTMFx2.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx2.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.DTMFx2, "Description ")
        '
        'DTMFt12
        '
        Me.DTMFt12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt12.Location = New System.Drawing.Point(8, 64)
        Me.DTMFt12.Name = "DTMFt12"
        Me.DTMFt12.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt12.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.DTMFt12, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx12
        '
        Me.DTMFx12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx12.Location = New System.Drawing.Point(46, 64)
        Me.DTMFx12.Name = "DTMFx12"
        Me.DTMFx12.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx12.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.DTMFx12, "Description ")
        '
        'DTMFt15
        '
        Me.DTMFt15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt15.Location = New System.Drawing.Point(8, 142)
        Me.DTMFt15.Name = "DTMFt15"
        Me.DTMFt15.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt15.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.DTMFt15, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx15
        '
        Me.DTMFx15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx15.Location = New System.Drawing.Point(46, 142)
        Me.DTMFx15.Name = "DTMFx15"
        Me.DTMFx15.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx15.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.DTMFx15, "Description ")
        '
        'DTMFt16
        '
        Me.DTMFt16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt16.Location = New System.Drawing.Point(8, 168)
        Me.DTMFt16.Name = "DTMFt16"
        Me.DTMFt16.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt16.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.DTMFt16, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx16
        '
        Me.DTMFx16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx16.Location = New System.Drawing.Point(46, 168)
        Me.DTMFx16.Name = "DTMFx16"
        Me.DTMFx16.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx16.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.DTMFx16, "Description ")
        '
        'DTMFt17
        '
        Me.DTMFt17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt17.Location = New System.Drawing.Point(8, 194)
        Me.DTMFt17.Name = "DTMFt17"
        Me.DTMFt17.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt17.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.DTMFt17, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx17
        '
        Me.DTMFx17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx17.Location = New System.Drawing.Point(46, 194)
        Me.DTMFx17.Name = "DTMFx17"
        Me.DTMFx17.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx17.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.DTMFx17, "Description ")
        '
        'DTMFt18
        '
        Me.DTMFt18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt18.Location = New System.Drawing.Point(8, 220)
        Me.DTMFt18.Name = "DTMFt18"
        Me.DTMFt18.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt18.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.DTMFt18, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx18
        '
        Me.DTMFx18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx18.Location = New System.Drawing.Point(46, 220)
        Me.DTMFx18.Name = "DTMFx18"
        Me.DTMFx18.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx18.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.DTMFx18, "Description ")
        '
        'DTMFt19
        '
        Me.DTMFt19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt19.Location = New System.Drawing.Point(8, 245)
        Me.DTMFt19.Name = "DTMFt19"
        Me.DTMFt19.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt19.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.DTMFt19, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx19
        '
        Me.DTMFx19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx19.Location = New System.Drawing.Point(46, 246)
        Me.DTMFx19.Name = "DTMFx19"
        Me.DTMFx19.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx19.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.DTMFx19, "Description ")
        '
        'DTMFt20
        '
        Me.DTMFt20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt20.Location = New System.Drawing.Point(8, 272)
        Me.DTMFt20.Name = "DTMFt20"
        Me.DTMFt20.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt20.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.DTMFt20, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx20
        '
        Me.DTMFx20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx20.Location = New System.Drawing.Point(46, 272)
        Me.DTMFx20.Name = "DTMFx20"
        Me.DTMFx20.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx20.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.DTMFx20, "Description ")
        '
        'DTMFt13
        '
        Me.DTMFt13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt13.Location = New System.Drawing.Point(8, 90)
        Me.DTMFt13.Name = "DTMFt13"
        Me.DTMFt13.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt13.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.DTMFt13, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx13
        '
        Me.DTMFx13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx13.Location = New System.Drawing.Point(46, 90)
        Me.DTMFx13.Name = "DTMFx13"
        Me.DTMFx13.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx13.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.DTMFx13, "Description ")
        '
        'DTMFt14
        '
        Me.DTMFt14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt14.Location = New System.Drawing.Point(8, 116)
        Me.DTMFt14.Name = "DTMFt14"
        Me.DTMFt14.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt14.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.DTMFt14, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx14
        '
        Me.DTMFx14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx14.Location = New System.Drawing.Point(46, 116)
        Me.DTMFx14.Name = "DTMFx14"
        Me.DTMFx14.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx14.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.DTMFx14, "Description ")
        '
        'DTMFt11
        '
        Me.DTMFt11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFt11.Location = New System.Drawing.Point(8, 38)
        Me.DTMFt11.Name = "DTMFt11"
        Me.DTMFt11.Size = New System.Drawing.Size(32, 20)
        Me.DTMFt11.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.DTMFt11, "Selection (start from the root level on up to all selection, ""1"" =xx ""11"" = yy ...")
        '
        'DTMFx11
        '
        Me.DTMFx11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTMFx11.Location = New System.Drawing.Point(46, 38)
        Me.DTMFx11.Name = "DTMFx11"
        Me.DTMFx11.Size = New System.Drawing.Size(80, 20)
        Me.DTMFx11.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.DTMFx11, "Description ")
        '
        'ShowStat
        '
        Me.ShowStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ShowStat.Location = New System.Drawing.Point(13, 19)
        Me.ShowStat.Name = "ShowStat"
        Me.ShowStat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowStat.Size = New System.Drawing.Size(155, 20)
        Me.ShowStat.TabIndex = 165
        Me.ShowStat.Text = "Show Statistics"
        Me.ShowStat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ShowStat, "If checked the WQ Statistic can be displayed")
        Me.ShowStat.UseVisualStyleBackColor = True
        '
        'SupVis
        '
        Me.SupVis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SupVis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SupVis.Location = New System.Drawing.Point(13, 164)
        Me.SupVis.Name = "SupVis"
        Me.SupVis.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SupVis.Size = New System.Drawing.Size(155, 20)
        Me.SupVis.TabIndex = 166
        Me.SupVis.Text = "Work as Supervisor"
        Me.SupVis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.SupVis, "iQM Server has to be also in supervisor mode!")
        Me.SupVis.UseVisualStyleBackColor = True
        '
        'Triggerbox1
        '
        Me.Triggerbox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Triggerbox1.Location = New System.Drawing.Point(54, 14)
        Me.Triggerbox1.Name = "Triggerbox1"
        Me.Triggerbox1.Size = New System.Drawing.Size(409, 20)
        Me.Triggerbox1.TabIndex = 195
        Me.ToolTip1.SetToolTip(Me.Triggerbox1, "Path where the IVR Outbound is stored (blank = default)")
        '
        'Triggerbox2
        '
        Me.Triggerbox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Triggerbox2.Location = New System.Drawing.Point(54, 40)
        Me.Triggerbox2.Name = "Triggerbox2"
        Me.Triggerbox2.Size = New System.Drawing.Size(409, 20)
        Me.Triggerbox2.TabIndex = 199
        Me.ToolTip1.SetToolTip(Me.Triggerbox2, "Path where the IVR Outbound is stored (blank = default)")
        '
        'Triggerbox4
        '
        Me.Triggerbox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Triggerbox4.Location = New System.Drawing.Point(54, 40)
        Me.Triggerbox4.Name = "Triggerbox4"
        Me.Triggerbox4.Size = New System.Drawing.Size(409, 20)
        Me.Triggerbox4.TabIndex = 199
        Me.ToolTip1.SetToolTip(Me.Triggerbox4, "Path where the IVR Outbound is stored (blank = default)")
        '
        'Triggerbox3
        '
        Me.Triggerbox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Triggerbox3.Location = New System.Drawing.Point(54, 14)
        Me.Triggerbox3.Name = "Triggerbox3"
        Me.Triggerbox3.Size = New System.Drawing.Size(409, 20)
        Me.Triggerbox3.TabIndex = 195
        Me.ToolTip1.SetToolTip(Me.Triggerbox3, "Path where the IVR Outbound is stored (blank = default)")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(145, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 13)
        Me.Label16.TabIndex = 161
        Me.Label16.Text = "Phone PW"
        Me.Label16.Visible = False
        '
        'LD3
        '
        Me.LD3.AutoSize = True
        Me.LD3.Location = New System.Drawing.Point(189, 475)
        Me.LD3.Name = "LD3"
        Me.LD3.Size = New System.Drawing.Size(16, 13)
        Me.LD3.TabIndex = 162
        Me.LD3.Text = "   "
        Me.LD3.Visible = False
        '
        'LD2
        '
        Me.LD2.AutoSize = True
        Me.LD2.Location = New System.Drawing.Point(143, 476)
        Me.LD2.Name = "LD2"
        Me.LD2.Size = New System.Drawing.Size(16, 13)
        Me.LD2.TabIndex = 161
        Me.LD2.Text = "   "
        Me.LD2.Visible = False
        '
        'LD1
        '
        Me.LD1.AutoSize = True
    End Sub

End Class
