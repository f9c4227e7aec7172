Partial Class Konfig
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Konfig))
        Me.iQM_Server.UseVisualStyleBackColor = True
        '
        'ColorAgent
        '
        Me.ColorAgent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColorAgent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ColorAgent.Location = New System.Drawing.Point(13, 15)
        Me.ColorAgent.Name = "ColorAgent"
        Me.ColorAgent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ColorAgent.Size = New System.Drawing.Size(69, 20)
        Me.ColorAgent.TabIndex = 167
        Me.ColorAgent.Text = "Eneable"
        Me.ColorAgent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ColorAgent, "The default colour of list of the agents is white character on black background f" & _
        "or all status. If checked the Agent list shows status in different colours (for " & _
        "example green for idle status).")
        Me.ColorAgent.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(6, 71)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(78, 23)
        Me.Button3.TabIndex = 166
        Me.Button3.Text = "Sound File"
        Me.ToolTip1.SetToolTip(Me.Button3, "Audio file played on local PC if overflow alarm trigger. Blank = innovaphone MOH")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'WaveFile
        '
        Me.WaveFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WaveFile.Location = New System.Drawing.Point(6, 103)
        Me.WaveFile.Name = "WaveFile"
        Me.WaveFile.Size = New System.Drawing.Size(251, 20)
        Me.WaveFile.TabIndex = 167
        Me.ToolTip1.SetToolTip(Me.WaveFile, "Wave file to play in case of alarm. Default (blank) = innovaphone MOH")
        '
        'StopIQM
        '
        Me.StopIQM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopIQM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StopIQM.Location = New System.Drawing.Point(6, 45)
        Me.StopIQM.Name = "StopIQM"
        Me.StopIQM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StopIQM.Size = New System.Drawing.Size(162, 20)
        Me.StopIQM.TabIndex = 168
        Me.StopIQM.Text = "Stop iQM Server"
        Me.StopIQM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.StopIQM, "The iQM Server can be stopped from this client (only if iQM Server works as a ser" & _
        "vice)")
        Me.StopIQM.UseVisualStyleBackColor = True
        '
        'NurIchKlein
        '
        Me.NurIchKlein.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NurIchKlein.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NurIchKlein.Location = New System.Drawing.Point(6, 97)
        Me.NurIchKlein.Name = "NurIchKlein"
        Me.NurIchKlein.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NurIchKlein.Size = New System.Drawing.Size(204, 20)
        Me.NurIchKlein.TabIndex = 168
        Me.NurIchKlein.Text = "Minimize just Main view"
        Me.NurIchKlein.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.NurIchKlein, "If checked only the main Agent view is minimized in taskbar. If not checked all w" & _
        "indows will be minimized if the main window is minimized.")
        Me.NurIchKlein.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 132)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 13)
        Me.Label21.TabIndex = 159
        Me.Label21.Text = "Password"
        Me.ToolTip1.SetToolTip(Me.Label21, "Password to protect this setup (blank = disabled)")
        '
        'SwapDD
        '
        Me.SwapDD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SwapDD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SwapDD.Location = New System.Drawing.Point(1, 90)
        Me.SwapDD.Name = "SwapDD"
        Me.SwapDD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SwapDD.Size = New System.Drawing.Size(102, 20)
        Me.SwapDD.TabIndex = 169
        Me.SwapDD.Text = "Swap DD/MM "
        Me.SwapDD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.SwapDD, "If the iQM server date format is MM/DD/JJJJ instead of DD/MM/JJJJ")
        Me.SwapDD.UseVisualStyleBackColor = True
        '
        'NoAbbandone
        '
        Me.NoAbbandone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NoAbbandone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NoAbbandone.Location = New System.Drawing.Point(6, 149)
        Me.NoAbbandone.Name = "NoAbbandone"
        Me.NoAbbandone.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NoAbbandone.Size = New System.Drawing.Size(204, 20)
        Me.NoAbbandone.TabIndex = 169
        Me.NoAbbandone.Text = "Hide abandoned call list"
        Me.NoAbbandone.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.NoAbbandone, "If checked the calls in the abandoned call list is not shown and even the menu op" & _
        "tion is hidden")
        Me.NoAbbandone.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 256)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(157, 13)
        Me.Label18.TabIndex = 165
        Me.Label18.Text = "Threshold Warning aband. calls"
        Me.ToolTip1.SetToolTip(Me.Label18, "A warning symbol is displayed near the counter of the abandoned calls in the call" & _
        " list when this threshold value is reached. Note that recalled calls are not con" & _
        "sidered.")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Language"
        Me.ToolTip1.SetToolTip(Me.Label5, "Select language (restart client after selection)")
        '
        'Help_Url
        '
        Me.Help_Url.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Help_Url.Location = New System.Drawing.Point(9, 317)
        Me.Help_Url.Name = "Help_Url"
        Me.Help_Url.Size = New System.Drawing.Size(544, 20)
        Me.Help_Url.TabIndex = 174
        Me.ToolTip1.SetToolTip(Me.Help_Url, "If a different Url for online help is required (blank = default = wiki.innovapho" & _
        "ne)")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 301)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 171
        Me.Label22.Text = "Help Url"
        Me.ToolTip1.SetToolTip(Me.Label22, "If a different Url for online help is required (blank = default = wiki.innovapho" & _
        "ne)")
        '
        'ExtWupTime
        '
        Me.ExtWupTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtWupTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ExtWupTime.Location = New System.Drawing.Point(17, 225)
        Me.ExtWupTime.Name = "ExtWupTime"
        Me.ExtWupTime.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ExtWupTime.Size = New System.Drawing.Size(204, 20)
        Me.ExtWupTime.TabIndex = 175
        Me.ExtWupTime.Text = "Extend wrap up time"
        Me.ExtWupTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ExtWupTime, "If checked the Agent can extend (reset) the wrap up time pressing the countdown c" & _
        "ounter (only on group wrap up)")
        Me.ExtWupTime.UseVisualStyleBackColor = True
        '
        'StayOFFline
        '
        Me.StayOFFline.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StayOFFline.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StayOFFline.Location = New System.Drawing.Point(17, 251)
        Me.StayOFFline.Name = "StayOFFline"
        Me.StayOFFline.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StayOFFline.Size = New System.Drawing.Size(204, 20)
        Me.StayOFFline.TabIndex = 176
        Me.StayOFFline.Text = "Show stay offline after wrap up key"
        Me.StayOFFline.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.StayOFFline, "If checked the Agent can activate stay offline after wrap up during wrap up (only" & _
        " on group wrap up)")
        Me.StayOFFline.UseVisualStyleBackColor = True
        '
        'ShowWRtimer
        '
        Me.ShowWRtimer.Checked = True
        Me.ShowWRtimer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowWRtimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowWRtimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ShowWRtimer.Location = New System.Drawing.Point(17, 199)
        Me.ShowWRtimer.Name = "ShowWRtimer"
        Me.ShowWRtimer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowWRtimer.Size = New System.Drawing.Size(204, 20)
        Me.ShowWRtimer.TabIndex = 177
        Me.ShowWRtimer.Text = "Show wrap up time"
        Me.ShowWRtimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ShowWRtimer, "If checked the Agent see the remaining wrap up time (only if group wrap up)")
        Me.ShowWRtimer.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(289, 65)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(175, 13)
        Me.Label23.TabIndex = 172
        Me.Label23.Text = "Number of default agents in my WQ"
        Me.ToolTip1.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip"))
        '
        'DynaAgent
        '
        Me.DynaAgent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DynaAgent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DynaAgent.Location = New System.Drawing.Point(493, 58)
        Me.DynaAgent.MaxLength = 2
        Me.DynaAgent.Name = "DynaAgent"
        Me.DynaAgent.Size = New System.Drawing.Size(27, 20)
        Me.DynaAgent.TabIndex = 172
        Me.DynaAgent.Text = "0"
        Me.DynaAgent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.DynaAgent, resources.GetString("DynaAgent.ToolTip"))
        '
        'Braille
        '
        Me.Braille.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Braille.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Braille.Location = New System.Drawing.Point(8, 19)
        Me.Braille.Name = "Braille"
        Me.Braille.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Braille.Size = New System.Drawing.Size(204, 20)
        Me.Braille.TabIndex = 178
        Me.Braille.Text = "Braille Support"
        Me.Braille.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Braille, "Switch on a simgle line for screen reader")
        Me.Braille.UseVisualStyleBackColor = True
        '
        'DynaAgent2
        '
        Me.DynaAgent2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DynaAgent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DynaAgent2.Location = New System.Drawing.Point(493, 145)
        Me.DynaAgent2.MaxLength = 2
        Me.DynaAgent2.Name = "DynaAgent2"
        Me.DynaAgent2.Size = New System.Drawing.Size(27, 20)
        Me.DynaAgent2.TabIndex = 173
        Me.DynaAgent2.Text = "0"
        Me.DynaAgent2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.DynaAgent2, resources.GetString("DynaAgent2.ToolTip"))
        '
        'MyDBGon
        '
        Me.MyDBGon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MyDBGon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.MyDBGon.Location = New System.Drawing.Point(594, 382)
        Me.MyDBGon.Name = "MyDBGon"
        Me.MyDBGon.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MyDBGon.Size = New System.Drawing.Size(109, 20)
        Me.MyDBGon.TabIndex = 181
        Me.MyDBGon.Text = "Debug ON"
        Me.MyDBGon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MyDBGon.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.MyDBGon, "Write special events in the telbeZas_Event_Log.txt file")
        Me.MyDBGon.UseVisualStyleBackColor = True
        '
        'AgenAutoMan2wq
        '
        Me.AgenAutoMan2wq.Checked = True
        Me.AgenAutoMan2wq.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AgenAutoMan2wq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AgenAutoMan2wq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AgenAutoMan2wq.Location = New System.Drawing.Point(26, 19)
        Me.AgenAutoMan2wq.Name = "AgenAutoMan2wq"
        Me.AgenAutoMan2wq.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AgenAutoMan2wq.Size = New System.Drawing.Size(171, 20)
        Me.AgenAutoMan2wq.TabIndex = 179
        Me.AgenAutoMan2wq.Text = "Show Agent  auto/manual"
        Me.AgenAutoMan2wq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AgenAutoMan2wq, "Membership of the 2nd queue can be switched in manual mode")
        Me.AgenAutoMan2wq.UseVisualStyleBackColor = True
        '
        'StartAuto
        '
        Me.StartAuto.Checked = True
        Me.StartAuto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StartAuto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StartAuto.Location = New System.Drawing.Point(27, 45)
        Me.StartAuto.Name = "StartAuto"
        Me.StartAuto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartAuto.Size = New System.Drawing.Size(170, 20)
        Me.StartAuto.TabIndex = 180
        Me.StartAuto.Text = "Start always in automatic mode"
        Me.StartAuto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.StartAuto, "If checked the mode is set to automatic after the start-up of the application.")
        Me.StartAuto.UseVisualStyleBackColor = True
        '
        'ShowCD
        '
        Me.ShowCD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ShowCD.Location = New System.Drawing.Point(22, 45)
        Me.ShowCD.Name = "ShowCD"
        Me.ShowCD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowCD.Size = New System.Drawing.Size(164, 20)
        Me.ShowCD.TabIndex = 171
        Me.ShowCD.Text = "Show activity counter"
        Me.ShowCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ShowCD, "If checked the Activity Counter is displayed. ")
        Me.ShowCD.UseVisualStyleBackColor = True
        '
        'InNR
        '
        Me.InNR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InNR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InNR.Location = New System.Drawing.Point(22, 98)
        Me.InNR.Name = "InNR"
        Me.InNR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.InNR.Size = New System.Drawing.Size(164, 18)
        Me.InNR.TabIndex = 170
        Me.InNR.Text = "Login if registered again"
        Me.InNR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.InNR, "Join group when the user was deregistered and now registred in the PBX again")
        Me.InNR.UseVisualStyleBackColor = True
        '
        'ButmyPath
        '
        Me.ButmyPath.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButmyPath.Location = New System.Drawing.Point(17, 64)
        Me.ButmyPath.Name = "ButmyPath"
        Me.ButmyPath.Size = New System.Drawing.Size(100, 25)
        Me.ButmyPath.TabIndex = 169
        Me.ButmyPath.Text = "Set path "
        Me.ToolTip1.SetToolTip(Me.ButmyPath, "Path where the application myPBX.exe is in")
        Me.ButmyPath.UseVisualStyleBackColor = True
        '
        'LouchemyPBX
        '
        Me.LouchemyPBX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LouchemyPBX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LouchemyPBX.Location = New System.Drawing.Point(17, 29)
        Me.LouchemyPBX.Name = "LouchemyPBX"
        Me.LouchemyPBX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LouchemyPBX.Size = New System.Drawing.Size(169, 18)
        Me.LouchemyPBX.TabIndex = 162
        Me.LouchemyPBX.Text = "Start myPBX"
        Me.LouchemyPBX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.LouchemyPBX, "Starts (only installed) myPBX if user changes")
        Me.LouchemyPBX.UseVisualStyleBackColor = True
        '
        'OutNR
        '
        Me.OutNR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutNR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutNR.Location = New System.Drawing.Point(22, 74)
        Me.OutNR.Name = "OutNR"
        Me.OutNR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OutNR.Size = New System.Drawing.Size(164, 18)
        Me.OutNR.TabIndex = 161
        Me.OutNR.Text = "Logout if not registered"
        Me.OutNR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.OutNR, "Leave group when the user is not registered in the PBX")
        Me.OutNR.UseVisualStyleBackColor = True
        '
        'AutoStart
        '
        Me.AutoStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoStart.Location = New System.Drawing.Point(22, 26)
        Me.AutoStart.Name = "AutoStart"
        Me.AutoStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AutoStart.Size = New System.Drawing.Size(164, 18)
        Me.AutoStart.TabIndex = 160
        Me.AutoStart.Text = "Login at Start-up"
        Me.AutoStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AutoStart, "Join group when client starts")
        Me.AutoStart.UseVisualStyleBackColor = True
        '
        'Autostop
        '
        Me.Autostop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Autostop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Autostop.Location = New System.Drawing.Point(22, 50)
        Me.Autostop.Name = "Autostop"
        Me.Autostop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Autostop.Size = New System.Drawing.Size(164, 18)
        Me.Autostop.TabIndex = 159
        Me.Autostop.Text = "Logout at Stop"
        Me.Autostop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Autostop, "Leave group when client stopps")
        Me.Autostop.UseVisualStyleBackColor = True
        '
        'AutoPFlag
        '
        Me.AutoPFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoPFlag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoPFlag.Location = New System.Drawing.Point(20, 98)
        Me.AutoPFlag.Name = "AutoPFlag"
        Me.AutoPFlag.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AutoPFlag.Size = New System.Drawing.Size(158, 18)
        Me.AutoPFlag.TabIndex = 158
        Me.AutoPFlag.Text = "Stop Countdown if offline"
        Me.AutoPFlag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AutoPFlag, "Auto Paused will stop if Agent is not in group")
        Me.AutoPFlag.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(184, 57)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 157
        Me.Label11.Text = "minutes"
        Me.ToolTip1.SetToolTip(Me.Label11, "Agent will be logged in automatically if auto paused, 0 = no automatic login if a" & _
        "uto-paused, restart required")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(184, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 156
        Me.Label7.Text = "minutes"
        Me.ToolTip1.SetToolTip(Me.Label7, "Agent will be logged out automatically after indicated minutes, 0=feature off, re" & _
        "start required")
        '
        'AutoPStop
        '
        Me.AutoPStop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AutoPStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoPStop.Location = New System.Drawing.Point(125, 55)
        Me.AutoPStop.MaxLength = 3
        Me.AutoPStop.Name = "AutoPStop"
        Me.AutoPStop.Size = New System.Drawing.Size(53, 20)
        Me.AutoPStop.TabIndex = 155
        Me.AutoPStop.Text = "0"
        Me.AutoPStop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.AutoPStop, "Agent will be logged in automatically if auto paused, 0 = no automatic login if a" & _
        "uto-paused, restart required")
        '
        'AutoPStart
        '
        Me.AutoPStart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AutoPStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoPStart.Location = New System.Drawing.Point(125, 24)
        Me.AutoPStart.MaxLength = 3
        Me.AutoPStart.Name = "AutoPStart"
        Me.AutoPStart.Size = New System.Drawing.Size(53, 20)
        Me.AutoPStart.TabIndex = 154
        Me.AutoPStart.Text = "0"
        Me.AutoPStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.AutoPStart, "Agent will be logged out automatically after indicated minutes, 0=feature off, re" & _
        "start required")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 13)
        Me.Label4.TabIndex = 153
        Me.Label4.Text = "Auto Paused after"
        Me.ToolTip1.SetToolTip(Me.Label4, "Agent will be logged out automatically after indicated minutes, 0=feature off, re" & _
        "start required")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 152
        Me.Label3.Text = "End Paused after"
        Me.ToolTip1.SetToolTip(Me.Label3, "Agent will be logged in automatically if auto paused, 0 = no automatic login if a" & _
        "uto-paused, restart required")
        '
        'RingDown
        '
        Me.RingDown.BackColor = System.Drawing.SystemColors.Control
        Me.RingDown.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RingDown.Enabled = False
        Me.RingDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingDown.Location = New System.Drawing.Point(20, 49)
        Me.RingDown.MaxLength = 4
        Me.RingDown.Name = "RingDown"
        Me.RingDown.Size = New System.Drawing.Size(53, 13)
        Me.RingDown.TabIndex = 151
        Me.RingDown.Text = "0"
        Me.RingDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.RingDown, "0= off, value in seconds for detecting inactivity  (no mouse/key stroke)")
        Me.RingDown.Visible = False
        '
        'ManPause
        '
        Me.ManPause.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ManPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManPause.Location = New System.Drawing.Point(386, 402)
        Me.ManPause.MaxLength = 4
        Me.ManPause.Name = "ManPause"
        Me.ManPause.Size = New System.Drawing.Size(53, 20)
        Me.ManPause.TabIndex = 149
        Me.ManPause.Text = "0"
        Me.ManPause.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.ManPause, "Time in seconds where activity control is off when pause key is pressed. 0=featur" & _
        "e disabled")
        Me.ManPause.Visible = False
        '
        'NoAnswer
        '
        Me.NoAnswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoAnswer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoAnswer.Location = New System.Drawing.Point(125, 20)
        Me.NoAnswer.MaxLength = 4
        Me.NoAnswer.Name = "NoAnswer"
        Me.NoAnswer.Size = New System.Drawing.Size(53, 20)
        Me.NoAnswer.TabIndex = 146
        Me.NoAnswer.Text = "0"
        Me.NoAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NoAnswer, "Ring-time threshold value in seconds. If phone rings longer the agent will be log" & _
        "ged out. 0= feature off")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 13)
        Me.Label6.TabIndex = 145
        Me.Label6.Text = "Logout no answer"
        Me.ToolTip1.SetToolTip(Me.Label6, "Ring-time threshold value in seconds. If phone rings longer the agent will be log" & _
        "ged out. 0= feature off")
        '
        'AutoLogin
        '
        Me.AutoLogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoLogin.Location = New System.Drawing.Point(48, 402)
        Me.AutoLogin.Name = "AutoLogin"
        Me.AutoLogin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AutoLogin.Size = New System.Drawing.Size(164, 18)
        Me.AutoLogin.TabIndex = 144
        Me.AutoLogin.Text = "Auto Login"
        Me.AutoLogin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AutoLogin, "Join group when activity detected")
        Me.AutoLogin.UseVisualStyleBackColor = True
        Me.AutoLogin.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 139
        Me.Label2.Text = "Activity interval"
        Me.ToolTip1.SetToolTip(Me.Label2, "Count down value in seconds for detecting no user active on this workplace (no mo" & _
        "use movement, no key stroke and no active phone-call). 0 = feature off.")
        '
        'SekInt
        '
        Me.SekInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SekInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SekInt.Location = New System.Drawing.Point(133, 19)
        Me.SekInt.MaxLength = 4
        Me.SekInt.Name = "SekInt"
        Me.SekInt.Size = New System.Drawing.Size(53, 20)
        Me.SekInt.TabIndex = 140
        Me.SekInt.Text = "0"
        Me.SekInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.SekInt, "Count down value in seconds for detecting no user active on this workplace (no mo" & _
        "use movement, no key stroke and no active phone-call). 0 = feature off.")
        '
        'CAS
        '
        Me.CAS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CAS.Location = New System.Drawing.Point(469, 494)
        Me.CAS.Name = "CAS"
        Me.CAS.Size = New System.Drawing.Size(100, 25)
        Me.CAS.TabIndex = 21
        Me.CAS.Text = "Save and exit"
        Me.ToolTip1.SetToolTip(Me.CAS, "Save actual setup and exit. Note that some parameters require a restart.")
        Me.CAS.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(337, 494)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Exit (no save)"
        Me.ToolTip1.SetToolTip(Me.Button1, "Leave setup without saving")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(13, 140)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 13)
        Me.Label14.TabIndex = 161
        Me.Label14.Text = "Threshold Time 100% "
        Me.ToolTip1.SetToolTip(Me.Label14, "Threshold for time bar 100% view in the Dashboard")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 13)
        Me.Label13.TabIndex = 159
        Me.Label13.Text = "Threshold Calls 100%"
        Me.ToolTip1.SetToolTip(Me.Label13, "Threshold for calls bar 100% view in the Dashboard")
        '
        'CheckBox1
        '
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CheckBox1.Location = New System.Drawing.Point(283, 131)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(111, 20)
        Me.CheckBox1.TabIndex = 170
        Me.CheckBox1.Text = "Show character"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "If flagged you can see the password characters ")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "iQM server Port"
        Me.ToolTip1.SetToolTip(Me.Label9, "Enter the port of the iQM Server. The iQM Server port is displayed in the iQM Ser" & _
        "ver setup.")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 13)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "iQM server IP Address"
        Me.ToolTip1.SetToolTip(Me.Label8, "Enter the IP address of the iQM Server. The iQM Server address is displayed in th" & _
        "e iQM Server setup.")
        '
        'Help01
        '
        Me.Help01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Help01.Location = New System.Drawing.Point(603, 301)
        Me.Help01.Name = "Help01"
        Me.Help01.Size = New System.Drawing.Size(100, 25)
        Me.Help01.TabIndex = 168
        Me.Help01.Text = "Help (online)"
        Me.ToolTip1.SetToolTip(Me.Help01, "Open Help for this setup")
        Me.Help01.UseVisualStyleBackColor = True
        '
        'ResPosition
        '
        Me.ResPosition.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResPosition.Location = New System.Drawing.Point(603, 427)
        Me.ResPosition.Name = "ResPosition"
        Me.ResPosition.Size = New System.Drawing.Size(100, 25)
        Me.ResPosition.TabIndex = 170
        Me.ResPosition.Text = "reset position "
        Me.ToolTip1.SetToolTip(Me.ResPosition, "All windows are positioned in the upper left corner of the main display.")
        Me.ResPosition.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(591, 471)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(118, 13)
        Me.LinkLabel1.TabIndex = 171
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "open trace/setup folder"
        Me.ToolTip1.SetToolTip(Me.LinkLabel1, "Open the directory where the setup, log and event files are stored.")
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.NoTS)
        Me.GroupBox14.Controls.Add(Me.WQFrame)
        Me.GroupBox14.Controls.Add(Me.AlwaysFG)
        Me.GroupBox14.Controls.Add(Me.Docking)
        Me.GroupBox14.Controls.Add(Me.AlarmPop)
        Me.GroupBox14.Controls.Add(Me.NurIchKlein)
        Me.GroupBox14.Controls.Add(Me.NoAbbandone)
        Me.GroupBox14.Controls.Add(Me.HideUnreg)
        Me.GroupBox14.Controls.Add(Me.RRWert)
        Me.GroupBox14.Controls.Add(Me.Sprache)
        Me.GroupBox14.Controls.Add(Me.Label18)
        Me.GroupBox14.Controls.Add(Me.Label5)
        Me.GroupBox14.Location = New System.Drawing.Point(10, 16)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(260, 282)
        Me.GroupBox14.TabIndex = 175
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Windows"
        Me.ToolTip1.SetToolTip(Me.GroupBox14, "Set views, permission and speed dial options")
        '
        'NoTS
        '
        Me.NoTS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NoTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NoTS.Location = New System.Drawing.Point(3, 123)
        Me.NoTS.Name = "NoTS"
        Me.NoTS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NoTS.Size = New System.Drawing.Size(207, 20)
        Me.NoTS.TabIndex = 171
        Me.NoTS.Text = "Hide presence timestamp "
        Me.NoTS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.NoTS, "If checked the timestamp in the agent list is hidden ")
        Me.NoTS.UseVisualStyleBackColor = True
        '
        'WQFrame
        '
        Me.WQFrame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WQFrame.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.WQFrame.Location = New System.Drawing.Point(6, 201)
        Me.WQFrame.Name = "WQFrame"
        Me.WQFrame.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WQFrame.Size = New System.Drawing.Size(204, 20)
        Me.WQFrame.TabIndex = 170
        Me.WQFrame.Text = "Show Queue  frame"
        Me.WQFrame.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.WQFrame, "If checked a frame is shown if a call is from the WQ")
        Me.WQFrame.UseVisualStyleBackColor = True
        '
        'pmyPBX
        '
        Me.pmyPBX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pmyPBX.Location = New System.Drawing.Point(17, 93)
        Me.pmyPBX.Name = "pmyPBX"
        Me.pmyPBX.Size = New System.Drawing.Size(500, 20)
        Me.pmyPBX.TabIndex = 169
        Me.pmyPBX.Text = "C:\Program Files (x86)\innovaphone\myPBX\"
        Me.ToolTip1.SetToolTip(Me.pmyPBX, "Path where the application myPBX.exe is in")
        '
        'VersionName
        '
        Me.VersionName.AutoSize = True
        Me.VersionName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionName.Location = New System.Drawing.Point(22, 501)
        Me.VersionName.Name = "VersionName"
        Me.VersionName.Size = New System.Drawing.Size(42, 13)
        Me.VersionName.TabIndex = 171
        Me.VersionName.Text = "Version"
        Me.ToolTip1.SetToolTip(Me.VersionName, "Shows Version of this application")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(138, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 13)
        Me.Label25.TabIndex = 171
        Me.Label25.Text = "or"
        Me.ToolTip1.SetToolTip(Me.Label25, "Enter name of the agent or, in free seeding scenarios, the IP-Address of the IP-P" & _
        "hone and leave the name blank")
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(289, 152)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(198, 13)
        Me.Label27.TabIndex = 175
        Me.Label27.Text = "Number of default agents in the 2nd WQ"
        Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(184, 23)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 13)
        Me.Label24.TabIndex = 159
        Me.Label24.Text = "seconds"
        Me.ToolTip1.SetToolTip(Me.Label24, "Ring-time threshold value in seconds. If phone rings longer the agent will be log" & _
        "ged out. 0= feature off")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(192, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 13)
        Me.Label28.TabIndex = 160
        Me.Label28.Text = "seconds"
        Me.ToolTip1.SetToolTip(Me.Label28, "Count down value in seconds for detecting no user active on this workplace (no mo" & _
        "use movement, no key stroke and no active phone-call). 0 = feature off.")
        '
        'Hide2WQ
        '
        Me.Hide2WQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Hide2WQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Hide2WQ.Location = New System.Drawing.Point(36, 16)
        Me.Hide2WQ.Name = "Hide2WQ"
        Me.Hide2WQ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Hide2WQ.Size = New System.Drawing.Size(116, 20)
        Me.Hide2WQ.TabIndex = 176
        Me.Hide2WQ.Text = "Hide 2nd WQ"
        Me.Hide2WQ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Hide2WQ, "If checked the Agent will not see the 2nd WQ. Disable automatic join and check PB" & _
        "X (Agent should not be part of)")
        Me.Hide2WQ.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ShowRP)
        Me.GroupBox11.Controls.Add(Me.Label33)
        Me.GroupBox11.Controls.Add(Me.iQMpassword)
        Me.GroupBox11.Controls.Add(Me.iSSPort)
        Me.GroupBox11.Controls.Add(Me.SwapDD)
        Me.GroupBox11.Controls.Add(Me.Label8)
        Me.GroupBox11.Controls.Add(Me.iSSIPadr)
        Me.GroupBox11.Controls.Add(Me.Label9)
        Me.GroupBox11.Location = New System.Drawing.Point(10, 185)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(276, 113)
        Me.GroupBox11.TabIndex = 173
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "my iQM Server"
        Me.ToolTip1.SetToolTip(Me.GroupBox11, "Connection data to the iQM Server")
        '
        'ShowRP
        '
        Me.ShowRP.AutoSize = True
        Me.ShowRP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowRP.Location = New System.Drawing.Point(140, 90)
        Me.ShowRP.Name = "ShowRP"
        Me.ShowRP.Size = New System.Drawing.Size(50, 17)
        Me.ShowRP.TabIndex = 311
        Me.ShowRP.Text = "Show"
        Me.ToolTip1.SetToolTip(Me.ShowRP, "Shows Password in clear letters")
        Me.ShowRP.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 70)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 13)
        Me.Label33.TabIndex = 310
        Me.Label33.Text = "Password"
        Me.ToolTip1.SetToolTip(Me.Label33, "Password to connect to iQM Server")
        '
        'iQMpassword
        '
        Me.iQMpassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iQMpassword.Location = New System.Drawing.Point(140, 67)
        Me.iQMpassword.MaxLength = 40
        Me.iQMpassword.Name = "iQMpassword"
        Me.iQMpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.iQMpassword.Size = New System.Drawing.Size(113, 20)
        Me.iQMpassword.TabIndex = 309
        Me.ToolTip1.SetToolTip(Me.iQMpassword, "Password to connect to iQM Server")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.MiSSPort)
        Me.GroupBox5.Controls.Add(Me.MSwapDD)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.MiSSIPadr)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Location = New System.Drawing.Point(293, 185)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(260, 113)
        Me.GroupBox5.TabIndex = 174
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "iQM Master Server (if my iQM Server is a Slave)"
        Me.ToolTip1.SetToolTip(Me.GroupBox5, "Leave empty if this client is on the master!")
        '
        'MiSSPort
        '
        Me.MiSSPort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MiSSPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiSSPort.Location = New System.Drawing.Point(141, 54)
        Me.MiSSPort.Name = "MiSSPort"
        Me.MiSSPort.Size = New System.Drawing.Size(53, 20)
        Me.MiSSPort.TabIndex = 44
        Me.MiSSPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.MiSSPort, "Enter the port of the iQM Master Server.  Leave blank if this Client is on the ma" & _
        "ster server.")
        '
        'MSwapDD
        '
        Me.MSwapDD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MSwapDD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.MSwapDD.Location = New System.Drawing.Point(16, 90)
        Me.MSwapDD.Name = "MSwapDD"
        Me.MSwapDD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MSwapDD.Size = New System.Drawing.Size(94, 20)
        Me.MSwapDD.TabIndex = 169
        Me.MSwapDD.Text = "Swap DD/MM "
        Me.MSwapDD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.MSwapDD, "If the iQM Master server date format is MM/DD/JJJJ instead of DD/MM/JJJJ")
        Me.MSwapDD.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(15, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(112, 13)
        Me.Label29.TabIndex = 41
        Me.Label29.Text = "iQM server IP Address"
        Me.ToolTip1.SetToolTip(Me.Label29, "Enter the IP address of the iQM Server. The iQM Server address is displayed in th" & _
        "e iQM Server setup.")
        '
        'MiSSIPadr
        '
        Me.MiSSIPadr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MiSSIPadr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiSSIPadr.Location = New System.Drawing.Point(141, 20)
        Me.MiSSIPadr.Name = "MiSSIPadr"
        Me.MiSSIPadr.Size = New System.Drawing.Size(94, 20)
        Me.MiSSIPadr.TabIndex = 42
        Me.MiSSIPadr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.MiSSIPadr, "Enter the IP address of the Master iQM Server. Leave blank if this Client is on t" & _
        "he master server.")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(16, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 13)
        Me.Label30.TabIndex = 43
        Me.Label30.Text = "iQM server Port"
        Me.ToolTip1.SetToolTip(Me.Label30, "Enter the port of the iQM Server. The iQM Server port is displayed in the iQM Ser" & _
        "ver setup.")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(10, 42)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(84, 13)
        Me.Label31.TabIndex = 171
        Me.Label31.Text = "Braille focus key"
        Me.ToolTip1.SetToolTip(Me.Label31, "Select key, blank for none")
        '
        'Myk
        '
        Me.Myk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Myk.FormattingEnabled = True
        Me.Myk.ItemHeight = 13
        Me.Myk.Items.AddRange(New Object() {"", "CTRL", "ALT", "CTRL+Space", "ALT+Space", "CTRL+Shift", "ALT+Shift", "CTRL+Backspace", "ALT+Backspace", "CTRL+TAB"})
        Me.Myk.Location = New System.Drawing.Point(95, 40)
        Me.Myk.Name = "Myk"
        Me.Myk.Size = New System.Drawing.Size(117, 21)
        Me.Myk.TabIndex = 171
        Me.ToolTip1.SetToolTip(Me.Myk, "Select key, blank for none")
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.AdrrListbox)
        Me.GroupBox17.Controls.Add(Me.OwnTCP)
        Me.GroupBox17.Controls.Add(Me.Label45)
        Me.GroupBox17.Controls.Add(Me.Label32)
        Me.GroupBox17.Location = New System.Drawing.Point(9, 343)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(544, 102)
        Me.GroupBox17.TabIndex = 174
        Me.GroupBox17.TabStop = False

    End Sub

End Class
