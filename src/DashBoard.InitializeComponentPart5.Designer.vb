Partial Public Class DashBoard
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'LstHour
        '
        Me.LstHour.TabIndex = 204
        Me.LstHour.Text = "RT-CNT"
        Me.LstHour.UseVisualStyleBackColor = False
        '
        'LabelMail
        '
        Me.LabelMail.BackColor = System.Drawing.Color.Transparent
        Me.LabelMail.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMail.ForeColor = System.Drawing.Color.Black
        Me.LabelMail.Location = New System.Drawing.Point(-16, 40)
        Me.LabelMail.Name = "LabelMail"
        Me.LabelMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelMail.Size = New System.Drawing.Size(75, 15)
        Me.LabelMail.TabIndex = 205
        Me.LabelMail.Text = "Last hour"
        Me.LabelMail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelMail.Visible = False
        '
        'LabelExAgent
        '
        Me.LabelExAgent.BackColor = System.Drawing.Color.Transparent
        Me.LabelExAgent.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelExAgent.ForeColor = System.Drawing.Color.Black
        Me.LabelExAgent.Location = New System.Drawing.Point(-7, 69)
        Me.LabelExAgent.Name = "LabelExAgent"
        Me.LabelExAgent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelExAgent.Size = New System.Drawing.Size(66, 17)
        Me.LabelExAgent.TabIndex = 208
        Me.LabelExAgent.Text = "Statistic"
        Me.LabelExAgent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelExAgent.Visible = False
        '
        'DumpWQ
        '
        Me.DumpWQ.BackColor = System.Drawing.Color.DimGray
        Me.DumpWQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DumpWQ.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DumpWQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DumpWQ.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!)
        Me.DumpWQ.ForeColor = System.Drawing.Color.White
        Me.DumpWQ.Location = New System.Drawing.Point(142, 65)
        Me.DumpWQ.Name = "DumpWQ"
        Me.DumpWQ.Size = New System.Drawing.Size(71, 24)
        Me.DumpWQ.TabIndex = 193
        Me.DumpWQ.Text = "Queue"
        Me.DumpWQ.UseVisualStyleBackColor = False
        Me.DumpWQ.Visible = False
        '
        'DumpStat
        '
        Me.DumpStat.BackColor = System.Drawing.Color.DimGray
        Me.DumpStat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DumpStat.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DumpStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DumpStat.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!)
        Me.DumpStat.ForeColor = System.Drawing.Color.White
        Me.DumpStat.Location = New System.Drawing.Point(65, 65)
        Me.DumpStat.Name = "DumpStat"
        Me.DumpStat.Size = New System.Drawing.Size(71, 24)
        Me.DumpStat.TabIndex = 188
        Me.DumpStat.Text = "Agent"
        Me.DumpStat.UseVisualStyleBackColor = False
        Me.DumpStat.Visible = False
        '
        'Demomode
        '
        Me.Demomode.BackColor = System.Drawing.Color.Transparent
        Me.Demomode.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Demomode.ForeColor = System.Drawing.Color.Black
        Me.Demomode.Location = New System.Drawing.Point(5, 12)
        Me.Demomode.Name = "Demomode"
        Me.Demomode.Size = New System.Drawing.Size(95, 15)
        Me.Demomode.TabIndex = 207
        Me.Demomode.Text = "DEMOMODE!"
        Me.Demomode.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(583, 218)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(104, 15)
        Me.Label14.TabIndex = 206
        Me.Label14.Text = "iQM Server messages"
        Me.Label14.Visible = False
        '
        'Mainlog
        '
        Me.Mainlog.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Mainlog.FormattingEnabled = True
        Me.Mainlog.Location = New System.Drawing.Point(581, 247)
        Me.Mainlog.Name = "Mainlog"
        Me.Mainlog.Size = New System.Drawing.Size(188, 56)
        Me.Mainlog.TabIndex = 188
        Me.Mainlog.Visible = False
        '
        'StatusBox
        '
        Me.StatusBox.BackColor = System.Drawing.Color.Transparent
        Me.StatusBox.Controls.Add(Me.Achtung)
        Me.StatusBox.Controls.Add(Me.RepFehler)
        Me.StatusBox.Controls.Add(Me.StandbyActive)
        Me.StatusBox.Controls.Add(Me.StandbyLabel)
        Me.StatusBox.Controls.Add(Me.TCPerror)
        Me.StatusBox.Controls.Add(Me.TCPid)
        Me.StatusBox.Controls.Add(Me.Panel29)
        Me.StatusBox.Controls.Add(Me.Startup)
        Me.StatusBox.Controls.Add(Me.QMexit)
        Me.StatusBox.Controls.Add(Me.Label60)
        Me.StatusBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatusBox.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBox.ForeColor = System.Drawing.Color.Black
        Me.StatusBox.Location = New System.Drawing.Point(6, 30)
        Me.StatusBox.Name = "StatusBox"
        Me.StatusBox.Size = New System.Drawing.Size(406, 129)
        Me.StatusBox.TabIndex = 143
        Me.StatusBox.TabStop = False
        Me.StatusBox.Text = "iQM Server status"
        '
        'Achtung
        '
        Me.Achtung.BackColor = System.Drawing.Color.DimGray
        Me.Achtung.BackgroundImage = My.Resources.Resources.Vorsicht02
        Me.Achtung.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Achtung.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Achtung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Achtung.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Achtung.ForeColor = System.Drawing.Color.White
        Me.Achtung.Location = New System.Drawing.Point(28, 76)
        Me.Achtung.Name = "Achtung"
        Me.Achtung.Size = New System.Drawing.Size(21, 21)
        Me.Achtung.TabIndex = 188
        Me.Achtung.UseVisualStyleBackColor = False
        Me.Achtung.Visible = False
        '
        'RepFehler
        '
        Me.RepFehler.BackColor = System.Drawing.Color.Transparent
        Me.RepFehler.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepFehler.ForeColor = System.Drawing.Color.Black
        Me.RepFehler.Location = New System.Drawing.Point(3, 80)
        Me.RepFehler.Name = "RepFehler"
        Me.RepFehler.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RepFehler.Size = New System.Drawing.Size(34, 15)
        Me.RepFehler.TabIndex = 218
        Me.RepFehler.Text = "0"
        Me.RepFehler.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RepFehler.Visible = False
        '
        'StandbyActive
        '
        Me.StandbyActive.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StandbyActive.ErrorImage = Nothing
        Me.StandbyActive.Image = My.Resources.Resources.Vorsicht02
        Me.StandbyActive.Location = New System.Drawing.Point(6, 101)
        Me.StandbyActive.Name = "StandbyActive"
        Me.StandbyActive.Size = New System.Drawing.Size(21, 21)
        Me.StandbyActive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.StandbyActive.TabIndex = 196
        Me.StandbyActive.TabStop = False
        Me.StandbyActive.Visible = False
        '
        'StandbyLabel
        '
        Me.StandbyLabel.BackColor = System.Drawing.Color.Transparent
        Me.StandbyLabel.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StandbyLabel.ForeColor = System.Drawing.Color.Black
        Me.StandbyLabel.Location = New System.Drawing.Point(28, 104)
        Me.StandbyLabel.Name = "StandbyLabel"
        Me.StandbyLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StandbyLabel.Size = New System.Drawing.Size(209, 15)
        Me.StandbyLabel.TabIndex = 197
        Me.StandbyLabel.Text = "working on Standby PBX!"
        Me.StandbyLabel.Visible = False
        '
        'TCPerror
        '
        Me.TCPerror.BackColor = System.Drawing.Color.Transparent
        Me.TCPerror.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCPerror.ForeColor = System.Drawing.Color.Black
        Me.TCPerror.Location = New System.Drawing.Point(51, 80)
        Me.TCPerror.Name = "TCPerror"
        Me.TCPerror.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TCPerror.Size = New System.Drawing.Size(311, 15)
        Me.TCPerror.TabIndex = 189
        Me.TCPerror.Text = "TCPerror"
        Me.TCPerror.Visible = False
        '
        'TCPid
        '
        Me.TCPid.BackColor = System.Drawing.Color.Transparent
        Me.TCPid.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCPid.ForeColor = System.Drawing.Color.Black
        Me.TCPid.Location = New System.Drawing.Point(4, 58)
        Me.TCPid.Name = "TCPid"
        Me.TCPid.Size = New System.Drawing.Size(358, 15)
        Me.TCPid.TabIndex = 188
        Me.TCPid.Text = "TCPid"
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.White
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.UPTd)
        Me.Panel29.Controls.Add(Me.TextBox2)
        Me.Panel29.Controls.Add(Me.UPTh)
        Me.Panel29.Controls.Add(Me.UPTm)
        Me.Panel29.Controls.Add(Me.TextBox15)
        Me.Panel29.Controls.Add(Me.UPTs)
        Me.Panel29.Controls.Add(Me.TextBox5)
        Me.Panel29.Location = New System.Drawing.Point(7, 34)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(124, 21)
        Me.Panel29.TabIndex = 44
        '
        'UPTd
        '
        Me.UPTd.BackColor = System.Drawing.Color.White
        Me.UPTd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UPTd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.UPTd.ForeColor = System.Drawing.Color.Black
        Me.UPTd.Location = New System.Drawing.Point(1, 1)
        Me.UPTd.Name = "UPTd"
        Me.UPTd.ReadOnly = True
        Me.UPTd.Size = New System.Drawing.Size(39, 17)
        Me.UPTd.TabIndex = 22
        Me.UPTd.TabStop = False
        Me.UPTd.Text = "0000"
        Me.UPTd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(40, 1)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(10, 17)
        Me.TextBox2.TabIndex = 27
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "."
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UPTh
        '
        Me.UPTh.BackColor = System.Drawing.Color.White
        Me.UPTh.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UPTh.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.UPTh.ForeColor = System.Drawing.Color.Black
        Me.UPTh.Location = New System.Drawing.Point(49, 1)
        Me.UPTh.Name = "UPTh"
        Me.UPTh.ReadOnly = True
        Me.UPTh.Size = New System.Drawing.Size(18, 17)
        Me.UPTh.TabIndex = 14
        Me.UPTh.TabStop = False
        Me.UPTh.Text = "--"
        Me.UPTh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UPTm
        '
        Me.UPTm.BackColor = System.Drawing.Color.White
        Me.UPTm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UPTm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.UPTm.ForeColor = System.Drawing.Color.Black
        Me.UPTm.Location = New System.Drawing.Point(76, 1)
        Me.UPTm.Name = "UPTm"
        Me.UPTm.ReadOnly = True
        Me.UPTm.Size = New System.Drawing.Size(18, 17)
        Me.UPTm.TabIndex = 24
        Me.UPTm.TabStop = False
        Me.UPTm.Text = "--"
        Me.UPTm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.White
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox15.ForeColor = System.Drawing.Color.Black
        Me.TextBox15.Location = New System.Drawing.Point(66, 1)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(10, 17)
        Me.TextBox15.TabIndex = 25
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = ":"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UPTs
        '
        Me.UPTs.BackColor = System.Drawing.Color.White
        Me.UPTs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UPTs.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.UPTs.ForeColor = System.Drawing.Color.Black
        Me.UPTs.Location = New System.Drawing.Point(102, 1)
        Me.UPTs.Name = "UPTs"
        Me.UPTs.ReadOnly = True
        Me.UPTs.Size = New System.Drawing.Size(18, 17)
        Me.UPTs.TabIndex = 23
        Me.UPTs.TabStop = False
        Me.UPTs.Text = "--"
        Me.UPTs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.Location = New System.Drawing.Point(94, 1)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(10, 17)
        Me.TextBox5.TabIndex = 26
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = ":"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Startup
        '
        Me.Startup.BackColor = System.Drawing.Color.Transparent
        Me.Startup.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Startup.ForeColor = System.Drawing.Color.Black
        Me.Startup.Location = New System.Drawing.Point(3, 16)
        Me.Startup.Name = "Startup"
        Me.Startup.Size = New System.Drawing.Size(359, 15)
        Me.Startup.TabIndex = 187
        Me.Startup.Text = "Startup"
        '
        'QMexit
        '
        Me.QMexit.BackColor = System.Drawing.Color.DimGray
        Me.QMexit.BackgroundImage = My.Resources.Resources.Aufgeben_04
        Me.QMexit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.QMexit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.QMexit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.QMexit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMexit.ForeColor = System.Drawing.Color.White
        Me.QMexit.Location = New System.Drawing.Point(378, 100)
        Me.QMexit.Name = "QMexit"
        Me.QMexit.Size = New System.Drawing.Size(21, 21)
        Me.QMexit.TabIndex = 147
        Me.QMexit.UseVisualStyleBackColor = False
        Me.QMexit.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(137, 38)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(85, 15)
        Me.Label60.TabIndex = 146
        Me.Label60.Text = "days . uptime"
        '
        'WrapBox
        '
        Me.WrapBox.BackColor = System.Drawing.Color.Transparent
        Me.WrapBox.Controls.Add(Me.LWP01set)
        Me.WrapBox.Controls.Add(Me.WP01BUGWR)
        Me.WrapBox.Controls.Add(Me.Label12)
        Me.WrapBox.Controls.Add(Me.Label73)
        Me.WrapBox.Controls.Add(Me.WP01INWRU)
        Me.WrapBox.Controls.Add(Me.WP01set)
        Me.WrapBox.Controls.Add(Me.Label93)
        Me.WrapBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WrapBox.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WrapBox.ForeColor = System.Drawing.Color.Black
        Me.WrapBox.Location = New System.Drawing.Point(646, 30)
        Me.WrapBox.Name = "WrapBox"
        Me.WrapBox.Size = New System.Drawing.Size(128, 129)
        Me.WrapBox.TabIndex = 41
        Me.WrapBox.TabStop = False
        Me.WrapBox.Text = "wrap up"
        Me.WrapBox.Visible = False
        '
        'LWP01set
        '
        Me.LWP01set.BackColor = System.Drawing.Color.White
        Me.LWP01set.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LWP01set.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LWP01set.ForeColor = System.Drawing.Color.Black
        Me.LWP01set.Location = New System.Drawing.Point(84, 36)
        Me.LWP01set.Name = "LWP01set"
        Me.LWP01set.Size = New System.Drawing.Size(34, 23)
        Me.LWP01set.TabIndex = 208
        Me.LWP01set.Text = "0"
        Me.LWP01set.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WP01BUGWR
        '
        Me.WP01BUGWR.BackColor = System.Drawing.Color.DimGray
        Me.WP01BUGWR.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.WP01BUGWR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WP01BUGWR.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!)
        Me.WP01BUGWR.ForeColor = System.Drawing.Color.White
        Me.WP01BUGWR.Location = New System.Drawing.Point(6, 36)
        Me.WP01BUGWR.Name = "WP01BUGWR"
        Me.WP01BUGWR.Size = New System.Drawing.Size(71, 24)
        Me.WP01BUGWR.TabIndex = 141
        Me.WP01BUGWR.Text = "OFF"
        Me.WP01BUGWR.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(47, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 15)
        Me.Label12.TabIndex = 143
        Me.Label12.Text = "PBX"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(81, 100)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(41, 20)
        Me.Label73.TabIndex = 134
        Me.Label73.Text = "sec."
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label73.Visible = False
        '
        'WP01INWRU
        '
        Me.WP01INWRU.BackColor = System.Drawing.Color.DimGray
        Me.WP01INWRU.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.WP01INWRU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WP01INWRU.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!)
        Me.WP01INWRU.ForeColor = System.Drawing.Color.White
        Me.WP01INWRU.Location = New System.Drawing.Point(6, 98)
        Me.WP01INWRU.Name = "WP01INWRU"
        Me.WP01INWRU.Size = New System.Drawing.Size(71, 24)
        Me.WP01INWRU.TabIndex = 142
        Me.WP01INWRU.Text = "OFF"
        Me.WP01INWRU.UseVisualStyleBackColor = False
        '
        'WP01set
        '
        Me.WP01set.BackColor = System.Drawing.Color.DimGray
        Me.WP01set.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WP01set.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WP01set.ForeColor = System.Drawing.Color.White
        Me.WP01set.Location = New System.Drawing.Point(85, 62)
        Me.WP01set.MaxLength = 3
        Me.WP01set.Name = "WP01set"
        Me.WP01set.Size = New System.Drawing.Size(24, 21)
        Me.WP01set.TabIndex = 102
        Me.WP01set.Text = "0"
        Me.WP01set.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WP01set.WordWrap = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(3, 80)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(76, 15)
        Me.Label93.TabIndex = 34
        Me.Label93.Text = "exclude ind."
        '
        'ThBox
        '
        Me.ThBox.BackColor = System.Drawing.Color.Transparent
        Me.ThBox.Controls.Add(Me.THCAC2)
        Me.ThBox.Controls.Add(Me.THAAC2)
        Me.ThBox.Controls.Add(Me.THWAC2)
        Me.ThBox.Controls.Add(Me.LTHAWSet)
        Me.ThBox.Controls.Add(Me.LTHAASet)
        Me.ThBox.Controls.Add(Me.LTHCASet)
        Me.ThBox.Controls.Add(Me.LTHWCSet)
        Me.ThBox.Controls.Add(Me.LTHWAset)
        Me.ThBox.Controls.Add(Me.LTHWWSet)
        Me.ThBox.Controls.Add(Me.Label17)
        Me.ThBox.Controls.Add(Me.THAarm)
        Me.ThBox.Controls.Add(Me.Label10)
        Me.ThBox.Controls.Add(Me.THWarm)
        Me.ThBox.Controls.Add(Me.Label11)
        Me.ThBox.Controls.Add(Me.THCarm)
        Me.ThBox.Controls.Add(Me.THWAset)
        Me.ThBox.Controls.Add(Me.THAWSet)
        Me.ThBox.Controls.Add(Me.THWCSet)
        Me.ThBox.Controls.Add(Me.THAASet)
        Me.ThBox.Controls.Add(Me.THWWSet)
        Me.ThBox.Controls.Add(Me.THCASet)
        Me.ThBox.Controls.Add(Me.Label84)
        Me.ThBox.Controls.Add(Me.THClast)
        Me.ThBox.Controls.Add(Me.Label79)
        Me.ThBox.Controls.Add(Me.THWlast)
        Me.ThBox.Controls.Add(Me.Label74)
        Me.ThBox.Controls.Add(Me.THAlast)
        Me.ThBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThBox.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThBox.ForeColor = System.Drawing.Color.Black
        Me.ThBox.Location = New System.Drawing.Point(6, 165)
        Me.ThBox.Name = "ThBox"
        Me.ThBox.Size = New System.Drawing.Size(406, 138)
        Me.ThBox.TabIndex = 40
        Me.ThBox.TabStop = False
        Me.ThBox.Text = "thresholds"
        '
        'THCAC2
        '
        Me.THCAC2.BackColor = System.Drawing.Color.White
        Me.THCAC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THCAC2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THCAC2.ForeColor = System.Drawing.Color.Black
        Me.THCAC2.Location = New System.Drawing.Point(361, 66)
        Me.THCAC2.Name = "THCAC2"
        Me.THCAC2.Size = New System.Drawing.Size(39, 23)
        Me.THCAC2.TabIndex = 211
        Me.THCAC2.Text = "0"
        Me.THCAC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'THAAC2
        '
        Me.THAAC2.BackColor = System.Drawing.Color.White
        Me.THAAC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THAAC2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THAAC2.ForeColor = System.Drawing.Color.Black
        Me.THAAC2.Location = New System.Drawing.Point(361, 96)
        Me.THAAC2.Name = "THAAC2"
        Me.THAAC2.Size = New System.Drawing.Size(39, 23)
        Me.THAAC2.TabIndex = 210
        Me.THAAC2.Text = "0"
        Me.THAAC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'THWAC2
        '
        Me.THWAC2.BackColor = System.Drawing.Color.White
        Me.THWAC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THWAC2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THWAC2.ForeColor = System.Drawing.Color.Black
        Me.THWAC2.Location = New System.Drawing.Point(361, 36)
        Me.THWAC2.Name = "THWAC2"
        Me.THWAC2.Size = New System.Drawing.Size(39, 23)
        Me.THWAC2.TabIndex = 209
        Me.THWAC2.Text = "0"
        Me.THWAC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LTHAWSet
        '
        Me.LTHAWSet.BackColor = System.Drawing.Color.White
        Me.LTHAWSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LTHAWSet.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTHAWSet.ForeColor = System.Drawing.Color.Black
        Me.LTHAWSet.Location = New System.Drawing.Point(114, 96)
        Me.LTHAWSet.Name = "LTHAWSet"
        Me.LTHAWSet.Size = New System.Drawing.Size(34, 23)
        Me.LTHAWSet.TabIndex = 208
        Me.LTHAWSet.Text = "0"
        Me.LTHAWSet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LTHAASet
        '
        Me.LTHAASet.BackColor = System.Drawing.Color.White
        Me.LTHAASet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LTHAASet.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTHAASet.ForeColor = System.Drawing.Color.Black
        Me.LTHAASet.Location = New System.Drawing.Point(184, 96)
        Me.LTHAASet.Name = "LTHAASet"
        Me.LTHAASet.Size = New System.Drawing.Size(34, 23)
        Me.LTHAASet.TabIndex = 208
        Me.LTHAASet.Text = "0"
        Me.LTHAASet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LTHCASet
        '
        Me.LTHCASet.BackColor = System.Drawing.Color.White
        Me.LTHCASet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LTHCASet.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTHCASet.ForeColor = System.Drawing.Color.Black
        Me.LTHCASet.Location = New System.Drawing.Point(184, 66)
        Me.LTHCASet.Name = "LTHCASet"
        Me.LTHCASet.Size = New System.Drawing.Size(34, 23)
        Me.LTHCASet.TabIndex = 208
        Me.LTHCASet.Text = "0"
        Me.LTHCASet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LTHWCSet
        '
        Me.LTHWCSet.BackColor = System.Drawing.Color.White
        Me.LTHWCSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LTHWCSet.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTHWCSet.ForeColor = System.Drawing.Color.Black
        Me.LTHWCSet.Location = New System.Drawing.Point(114, 66)
        Me.LTHWCSet.Name = "LTHWCSet"
        Me.LTHWCSet.Size = New System.Drawing.Size(34, 23)
        Me.LTHWCSet.TabIndex = 208
        Me.LTHWCSet.Text = "0"
        Me.LTHWCSet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LTHWAset
        '
        Me.LTHWAset.BackColor = System.Drawing.Color.White
        Me.LTHWAset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LTHWAset.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTHWAset.ForeColor = System.Drawing.Color.Black
        Me.LTHWAset.Location = New System.Drawing.Point(184, 36)
        Me.LTHWAset.Name = "LTHWAset"
        Me.LTHWAset.Size = New System.Drawing.Size(34, 23)
        Me.LTHWAset.TabIndex = 136
        Me.LTHWAset.Text = "0"
        Me.LTHWAset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LTHWWSet
        '
        Me.LTHWWSet.BackColor = System.Drawing.Color.White
        Me.LTHWWSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LTHWWSet.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTHWWSet.ForeColor = System.Drawing.Color.Black
        Me.LTHWWSet.Location = New System.Drawing.Point(114, 36)
        Me.LTHWWSet.Name = "LTHWWSet"
        Me.LTHWWSet.Size = New System.Drawing.Size(34, 23)
        Me.LTHWWSet.TabIndex = 135
        Me.LTHWWSet.Text = "0"
        Me.LTHWWSet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(335, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 18)
        Me.Label17.TabIndex = 111
        Me.Label17.Text = "total"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'THAarm
        '
        Me.THAarm.BackColor = System.Drawing.Color.DimGray
        Me.THAarm.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.THAarm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.THAarm.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THAarm.ForeColor = System.Drawing.Color.White
        Me.THAarm.Location = New System.Drawing.Point(10, 96)
        Me.THAarm.Name = "THAarm"
        Me.THAarm.Size = New System.Drawing.Size(71, 24)
        Me.THAarm.TabIndex = 107
        Me.THAarm.Text = "Abandon"
        Me.THAarm.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(246, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 18)
        Me.Label10.TabIndex = 133
        Me.Label10.Text = "last event"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'THWarm
        '
        Me.THWarm.BackColor = System.Drawing.Color.DimGray
        Me.THWarm.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.THWarm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.THWarm.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THWarm.ForeColor = System.Drawing.Color.White
        Me.THWarm.Location = New System.Drawing.Point(9, 36)
        Me.THWarm.Name = "THWarm"
        Me.THWarm.Size = New System.Drawing.Size(71, 24)
        Me.THWarm.TabIndex = 101
        Me.THWarm.Text = "Time"
        Me.THWarm.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(87, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(134, 18)
        Me.Label11.TabIndex = 111
        Me.Label11.Text = "warning      alarm"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'THCarm
        '
        Me.THCarm.BackColor = System.Drawing.Color.DimGray
        Me.THCarm.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.THCarm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.THCarm.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THCarm.ForeColor = System.Drawing.Color.White
        Me.THCarm.Location = New System.Drawing.Point(10, 66)
        Me.THCarm.Name = "THCarm"
        Me.THCarm.Size = New System.Drawing.Size(71, 24)
        Me.THCarm.TabIndex = 104
        Me.THCarm.Text = "Calls"
        Me.THCarm.UseVisualStyleBackColor = False
        '
        'THWAset
        '
        Me.THWAset.BackColor = System.Drawing.Color.DimGray
        Me.THWAset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THWAset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THWAset.ForeColor = System.Drawing.Color.White
        Me.THWAset.Location = New System.Drawing.Point(157, 36)
        Me.THWAset.MaxLength = 3
        Me.THWAset.Name = "THWAset"
        Me.THWAset.Size = New System.Drawing.Size(24, 21)
        Me.THWAset.TabIndex = 110
        Me.THWAset.Text = "999"
        Me.THWAset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'THAWSet
        '
        Me.THAWSet.BackColor = System.Drawing.Color.DimGray
        Me.THAWSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THAWSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.THAWSet.ForeColor = System.Drawing.Color.White
        Me.THAWSet.Location = New System.Drawing.Point(87, 96)
        Me.THAWSet.MaxLength = 2
        Me.THAWSet.Name = "THAWSet"
        Me.THAWSet.Size = New System.Drawing.Size(24, 21)
        Me.THAWSet.TabIndex = 109
        Me.THAWSet.Text = "99"
        Me.THAWSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'THWCSet
        '
        Me.THWCSet.BackColor = System.Drawing.Color.DimGray
        Me.THWCSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THWCSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.THWCSet.ForeColor = System.Drawing.Color.White
        Me.THWCSet.Location = New System.Drawing.Point(87, 66)
        Me.THWCSet.MaxLength = 2
        Me.THWCSet.Name = "THWCSet"
        Me.THWCSet.Size = New System.Drawing.Size(24, 21)
        Me.THWCSet.TabIndex = 106
        Me.THWCSet.Text = "99"
        Me.THWCSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'THAASet
        '
        Me.THAASet.BackColor = System.Drawing.Color.DimGray
        Me.THAASet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THAASet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.THAASet.ForeColor = System.Drawing.Color.White
        Me.THAASet.Location = New System.Drawing.Point(157, 96)
        Me.THAASet.MaxLength = 2
        Me.THAASet.Name = "THAASet"
        Me.THAASet.Size = New System.Drawing.Size(24, 21)
        Me.THAASet.TabIndex = 108
        Me.THAASet.Text = "99"
        Me.THAASet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'THWWSet
        '
        Me.THWWSet.BackColor = System.Drawing.Color.DimGray
        Me.THWWSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THWWSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THWWSet.ForeColor = System.Drawing.Color.White
        Me.THWWSet.Location = New System.Drawing.Point(87, 36)
        Me.THWWSet.MaxLength = 3
        Me.THWWSet.Name = "THWWSet"
        Me.THWWSet.Size = New System.Drawing.Size(24, 21)
        Me.THWWSet.TabIndex = 103
        Me.THWWSet.Text = "999"
        Me.THWWSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'THCASet
        '
        Me.THCASet.BackColor = System.Drawing.Color.DimGray
        Me.THCASet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THCASet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.THCASet.ForeColor = System.Drawing.Color.White
        Me.THCASet.Location = New System.Drawing.Point(157, 66)
        Me.THCASet.MaxLength = 2
        Me.THCASet.Name = "THCASet"
        Me.THCASet.Size = New System.Drawing.Size(24, 21)
        Me.THCASet.TabIndex = 105
        Me.THCASet.Text = "99"
        Me.THCASet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(34, 132)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(0, 16)
        Me.Label84.TabIndex = 52
        '
        'THClast
        '
        Me.THClast.BackColor = System.Drawing.Color.White
        Me.THClast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THClast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.THClast.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THClast.ForeColor = System.Drawing.Color.Black
        Me.THClast.Location = New System.Drawing.Point(226, 66)
        Me.THClast.Name = "THClast"
        Me.THClast.Size = New System.Drawing.Size(136, 23)
        Me.THClast.TabIndex = 47
        Me.THClast.Text = "none"
        Me.THClast.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(34, 92)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(0, 16)
        Me.Label79.TabIndex = 46
        '
        'THWlast
        '
        Me.THWlast.BackColor = System.Drawing.Color.White
        Me.THWlast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THWlast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.THWlast.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THWlast.ForeColor = System.Drawing.Color.Black
        Me.THWlast.Location = New System.Drawing.Point(226, 36)
        Me.THWlast.Name = "THWlast"
        Me.THWlast.Size = New System.Drawing.Size(136, 23)
        Me.THWlast.TabIndex = 25
        Me.THWlast.Text = "none"
        Me.THWlast.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(34, 52)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(0, 16)
        Me.Label74.TabIndex = 25
        '
        'THAlast
        '
        Me.THAlast.BackColor = System.Drawing.Color.White
        Me.THAlast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.THAlast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.THAlast.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THAlast.ForeColor = System.Drawing.Color.Black
        Me.THAlast.Location = New System.Drawing.Point(226, 96)
        Me.THAlast.Name = "THAlast"
        Me.THAlast.Size = New System.Drawing.Size(136, 23)
        Me.THAlast.TabIndex = 53
        Me.THAlast.Text = "none"
        Me.THAlast.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.DCA)
        Me.TabPage1.Controls.Add(Me.DWT)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(785, 320)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "GR"
        '
        'DCA
        '
        Me.DCA.BackColor = System.Drawing.SystemColors.Control
        Me.DCA.Controls.Add(Me.CW02)
        Me.DCA.Controls.Add(Me.Lab2WQ)
        Me.DCA.Controls.Add(Me.DCAca)
        Me.DCA.Controls.Add(Me.DCAPB)
        Me.DCA.Controls.Add(Me.DCAab)
        Me.DCA.Controls.Add(Me.DCAmax)
        Me.DCA.Controls.Add(Me.DCAthov)
        Me.DCA.Controls.Add(Me.DCALc)
        Me.DCA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DCA.Location = New System.Drawing.Point(0, 6)
        Me.DCA.Name = "DCA"
        Me.DCA.Size = New System.Drawing.Size(782, 143)
        Me.DCA.TabIndex = 184
        Me.DCA.TabStop = False
        Me.DCA.Text = "calls"
        '
        'CW02
        '
        Me.CW02.BackColor = System.Drawing.Color.White
        Me.CW02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CW02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CW02.ForeColor = System.Drawing.Color.Black
        Me.CW02.Location = New System.Drawing.Point(47, 104)
        Me.CW02.Name = "CW02"
        Me.CW02.ReadOnly = True
        Me.CW02.Size = New System.Drawing.Size(32, 21)
        Me.CW02.TabIndex = 178
        Me.CW02.TabStop = False
        Me.CW02.Text = "00"
        Me.CW02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CW02.Visible = False
        '
        'Lab2WQ
        '
        Me.Lab2WQ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2WQ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lab2WQ.Location = New System.Drawing.Point(6, 106)
        Me.Lab2WQ.Name = "Lab2WQ"
        Me.Lab2WQ.Size = New System.Drawing.Size(40, 19)
        Me.Lab2WQ.TabIndex = 179
        Me.Lab2WQ.Text = "2.WQ"
        Me.Lab2WQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lab2WQ.Visible = False
        '
        'DCAca
        '
        Me.DCAca.BackColor = System.Drawing.Color.White
        Me.DCAca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DCAca.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCAca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DCAca.Location = New System.Drawing.Point(10, 49)
        Me.DCAca.Name = "DCAca"
        Me.DCAca.ReadOnly = True
        Me.DCAca.Size = New System.Drawing.Size(70, 49)
        Me.DCAca.TabIndex = 14
        Me.DCAca.TabStop = False
        Me.DCAca.Text = "0"
        Me.DCAca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DCAca.WordWrap = False
        '
        'DCAPB
        '
        Me.DCAPB.BackColor = System.Drawing.Color.White
        Me.DCAPB.ForeColor = System.Drawing.Color.Navy
        Me.DCAPB.Location = New System.Drawing.Point(93, 49)
        Me.DCAPB.Maximum = 10
        Me.DCAPB.Name = "DCAPB"
        Me.DCAPB.Size = New System.Drawing.Size(671, 49)
        Me.DCAPB.Step = 1
        Me.DCAPB.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.DCAPB.TabIndex = 149
        '
        'DCAab
        '
        Me.DCAab.AutoSize = True
        Me.DCAab.BackColor = System.Drawing.SystemColors.Control
        Me.DCAab.ForeColor = System.Drawing.Color.Red
        Me.DCAab.Location = New System.Drawing.Point(92, 12)
        Me.DCAab.Name = "DCAab"
        Me.DCAab.Size = New System.Drawing.Size(117, 16)
        Me.DCAab.TabIndex = 177
        Me.DCAab.Text = "abandoned calls!"
        Me.DCAab.Visible = False
        '
        'DCAmax
        '
        Me.DCAmax.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCAmax.Location = New System.Drawing.Point(717, 22)
        Me.DCAmax.Name = "DCAmax"
        Me.DCAmax.Size = New System.Drawing.Size(47, 24)
        Me.DCAmax.TabIndex = 167
        Me.DCAmax.Text = "2"
        Me.DCAmax.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'DCAthov
        '
        Me.DCAthov.AutoSize = True
        Me.DCAthov.BackColor = System.Drawing.SystemColors.Control
        Me.DCAthov.ForeColor = System.Drawing.Color.Red
        Me.DCAthov.Location = New System.Drawing.Point(92, 28)
        Me.DCAthov.Name = "DCAthov"
        Me.DCAthov.Size = New System.Drawing.Size(130, 16)
        Me.DCAthov.TabIndex = 175
        Me.DCAthov.Text = "threshold overflow!"
        Me.DCAthov.Visible = False
        '
        'DCALc
        '
        Me.DCALc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DCALc.Location = New System.Drawing.Point(7, 30)
        Me.DCALc.Name = "DCALc"
        Me.DCALc.Size = New System.Drawing.Size(70, 16)
        Me.DCALc.TabIndex = 150
        Me.DCALc.Text = "calls"
        Me.DCALc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DWT
        '
        Me.DWT.BackColor = System.Drawing.Color.Transparent
        Me.DWT.Controls.Add(Me.DWTed)
        Me.DWT.Controls.Add(Me.DWTca)
        Me.DWT.Controls.Add(Me.DWTLed)
        Me.DWT.Controls.Add(Me.DWTPB)
        Me.DWT.Controls.Add(Me.DWTthov)
        Me.DWT.Controls.Add(Me.DWTLt)
        Me.DWT.Controls.Add(Me.DWTmax)
        Me.DWT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DWT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DWT.Location = New System.Drawing.Point(0, 159)
        Me.DWT.Name = "DWT"
        Me.DWT.Size = New System.Drawing.Size(782, 143)
        Me.DWT.TabIndex = 185
        Me.DWT.TabStop = False
        Me.DWT.Text = "waiting time"
        '
        'DWTed
        '
        Me.DWTed.BackColor = System.Drawing.Color.White
        Me.DWTed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DWTed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DWTed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DWTed.Location = New System.Drawing.Point(108, 105)
        Me.DWTed.Name = "DWTed"
        Me.DWTed.ReadOnly = True
        Me.DWTed.Size = New System.Drawing.Size(37, 26)
        Me.DWTed.TabIndex = 14
        Me.DWTed.TabStop = False
        Me.DWTed.Text = "-"
        Me.DWTed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DWTca
        '
        Me.DWTca.BackColor = System.Drawing.Color.White
        Me.DWTca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DWTca.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DWTca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DWTca.Location = New System.Drawing.Point(10, 50)
        Me.DWTca.Name = "DWTca"
        Me.DWTca.ReadOnly = True
        Me.DWTca.Size = New System.Drawing.Size(70, 49)
        Me.DWTca.TabIndex = 14
        Me.DWTca.TabStop = False
        Me.DWTca.Text = "0"
        Me.DWTca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DWTLed
        '
        Me.DWTLed.AutoSize = True
        Me.DWTLed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DWTLed.Location = New System.Drawing.Point(151, 110)
        Me.DWTLed.Name = "DWTLed"
        Me.DWTLed.Size = New System.Drawing.Size(161, 16)
        Me.DWTLed.TabIndex = 181
        Me.DWTLed.Text = "seconds expected delay"
        '
        'DWTPB
        '
        Me.DWTPB.BackColor = System.Drawing.Color.White
        Me.DWTPB.ForeColor = System.Drawing.Color.Navy
        Me.DWTPB.Location = New System.Drawing.Point(93, 50)
        Me.DWTPB.Maximum = 30
        Me.DWTPB.Name = "DWTPB"
    End Sub
End Class
