Partial Class DashBoard
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'SuL3at
        '
        Me.SuL3at.Size = New System.Drawing.Size(30, 24)
        Me.SuL3at.TabIndex = 1
        Me.SuL3at.Text = "0"
        Me.SuL3at.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'SuL3ct
        '
        Me.SuL3ct.BackColor = System.Drawing.Color.LightGray
        Me.SuL3ct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3ct.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3ct.Location = New System.Drawing.Point(6, 110)
        Me.SuL3ct.Name = "SuL3ct"
        Me.SuL3ct.Size = New System.Drawing.Size(62, 31)
        Me.SuL3ct.TabIndex = 4
        Me.SuL3ct.Text = "0"
        Me.SuL3ct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SuL3cg
        '
        Me.SuL3cg.BackColor = System.Drawing.Color.LightGray
        Me.SuL3cg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3cg.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3cg.ForeColor = System.Drawing.Color.Green
        Me.SuL3cg.Location = New System.Drawing.Point(6, 141)
        Me.SuL3cg.Name = "SuL3cg"
        Me.SuL3cg.Size = New System.Drawing.Size(62, 31)
        Me.SuL3cg.TabIndex = 3
        Me.SuL3cg.Text = "0"
        Me.SuL3cg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox25.Location = New System.Drawing.Point(1, 106)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(126, 100)
        Me.PictureBox25.TabIndex = 186
        Me.PictureBox25.TabStop = False
        '
        'SuL3peak
        '
        Me.SuL3peak.BackColor = System.Drawing.Color.Transparent
        Me.SuL3peak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3peak.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3peak.Location = New System.Drawing.Point(92, 40)
        Me.SuL3peak.Name = "SuL3peak"
        Me.SuL3peak.Size = New System.Drawing.Size(32, 21)
        Me.SuL3peak.TabIndex = 188
        Me.SuL3peak.Text = "0"
        Me.SuL3peak.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SuL3cw
        '
        Me.SuL3cw.BackColor = System.Drawing.Color.Transparent
        Me.SuL3cw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3cw.Font = New System.Drawing.Font("MS Reference Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3cw.Location = New System.Drawing.Point(9, 9)
        Me.SuL3cw.Name = "SuL3cw"
        Me.SuL3cw.Size = New System.Drawing.Size(109, 47)
        Me.SuL3cw.TabIndex = 0
        Me.SuL3cw.Text = "0"
        Me.SuL3cw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Pstat2)
        Me.GroupBox2.Controls.Add(Me.SuL2ad)
        Me.GroupBox2.Controls.Add(Me.Nst2)
        Me.GroupBox2.Controls.Add(Me.SuL2pg)
        Me.GroupBox2.Controls.Add(Me.SuL2tcm)
        Me.GroupBox2.Controls.Add(Me.SuL2pm)
        Me.GroupBox2.Controls.Add(Me.SuP2bar)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.SuL2cm)
        Me.GroupBox2.Controls.Add(Me.PictureBox19)
        Me.GroupBox2.Controls.Add(Me.SuV2ag)
        Me.GroupBox2.Controls.Add(Me.SuL2lab)
        Me.GroupBox2.Controls.Add(Me.PictureBox20)
        Me.GroupBox2.Controls.Add(Me.SuL2at)
        Me.GroupBox2.Controls.Add(Me.SuL2ct)
        Me.GroupBox2.Controls.Add(Me.SuL2cg)
        Me.GroupBox2.Controls.Add(Me.PictureBox21)
        Me.GroupBox2.Controls.Add(Me.SuL2peak)
        Me.GroupBox2.Controls.Add(Me.SuL2cw)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(291, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(127, 544)
        Me.GroupBox2.TabIndex = 199
        Me.GroupBox2.TabStop = False
        '
        'Pstat2
        '
        Me.Pstat2.BackColor = System.Drawing.Color.Transparent
        Me.Pstat2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pstat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pstat2.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pstat2.Location = New System.Drawing.Point(38, 208)
        Me.Pstat2.Name = "Pstat2"
        Me.Pstat2.Size = New System.Drawing.Size(83, 27)
        Me.Pstat2.TabIndex = 201
        Me.Pstat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pstat2.Visible = False
        '
        'SuL2ad
        '
        Me.SuL2ad.BackColor = System.Drawing.Color.White
        Me.SuL2ad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2ad.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2ad.ForeColor = System.Drawing.Color.Black
        Me.SuL2ad.Location = New System.Drawing.Point(45, 209)
        Me.SuL2ad.Name = "SuL2ad"
        Me.SuL2ad.Size = New System.Drawing.Size(38, 24)
        Me.SuL2ad.TabIndex = 190
        Me.SuL2ad.Text = "0"
        Me.SuL2ad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nst2
        '
        Me.Nst2.BackColor = System.Drawing.Color.Transparent
        Me.Nst2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Nst2.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nst2.Location = New System.Drawing.Point(3, 209)
        Me.Nst2.Name = "Nst2"
        Me.Nst2.Size = New System.Drawing.Size(40, 24)
        Me.Nst2.TabIndex = 200
        Me.Nst2.Text = "-"
        Me.Nst2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SuL2pg
        '
        Me.SuL2pg.BackColor = System.Drawing.Color.LightGray
        Me.SuL2pg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2pg.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2pg.Location = New System.Drawing.Point(64, 141)
        Me.SuL2pg.Name = "SuL2pg"
        Me.SuL2pg.Size = New System.Drawing.Size(56, 31)
        Me.SuL2pg.TabIndex = 195
        Me.SuL2pg.Text = "0%"
        Me.SuL2pg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuL2tcm
        '
        Me.SuL2tcm.BackColor = System.Drawing.Color.Transparent
        Me.SuL2tcm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2tcm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2tcm.Location = New System.Drawing.Point(6, 80)
        Me.SuL2tcm.Name = "SuL2tcm"
        Me.SuL2tcm.Size = New System.Drawing.Size(114, 21)
        Me.SuL2tcm.TabIndex = 197
        Me.SuL2tcm.Text = "00:00:00"
        Me.SuL2tcm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuL2pm
        '
        Me.SuL2pm.BackColor = System.Drawing.Color.LightGray
        Me.SuL2pm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2pm.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2pm.Location = New System.Drawing.Point(64, 169)
        Me.SuL2pm.Name = "SuL2pm"
        Me.SuL2pm.Size = New System.Drawing.Size(56, 31)
        Me.SuL2pm.TabIndex = 194
        Me.SuL2pm.Text = "0%"
        Me.SuL2pm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuP2bar
        '
        Me.SuP2bar.BackColor = System.Drawing.SystemColors.Control
        Me.SuP2bar.ForeColor = System.Drawing.Color.Green
        Me.SuP2bar.Location = New System.Drawing.Point(6, 59)
        Me.SuP2bar.MarqueeAnimationSpeed = 1
        Me.SuP2bar.Name = "SuP2bar"
        Me.SuP2bar.Size = New System.Drawing.Size(114, 16)
        Me.SuP2bar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.SuP2bar.TabIndex = 192
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(4, 40)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(32, 21)
        Me.Label75.TabIndex = 192
        Me.Label75.Text = "0"
        '
        'SuL2cm
        '
        Me.SuL2cm.BackColor = System.Drawing.Color.LightGray
        Me.SuL2cm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2cm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2cm.ForeColor = System.Drawing.Color.Red
        Me.SuL2cm.Location = New System.Drawing.Point(6, 169)
        Me.SuL2cm.Name = "SuL2cm"
        Me.SuL2cm.Size = New System.Drawing.Size(53, 31)
        Me.SuL2cm.TabIndex = 2
        Me.SuL2cm.Text = "0"
        Me.SuL2cm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox19.Location = New System.Drawing.Point(124, 9)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox19.TabIndex = 186
        Me.PictureBox19.TabStop = False
        '
        'SuV2ag
        '
        Me.SuV2ag.BackColor = System.Drawing.SystemColors.Control
        Me.SuV2ag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SuV2ag.Font = New System.Drawing.Font("Consolas", 8.25!)
        Me.SuV2ag.Location = New System.Drawing.Point(2, 235)
        Me.SuV2ag.Name = "SuV2ag"
        Me.SuV2ag.Size = New System.Drawing.Size(124, 258)
        Me.SuV2ag.TabIndex = 183
        Me.SuV2ag.UseCompatibleStateImageBehavior = False
        '
        'SuL2lab
        '
        Me.SuL2lab.BackColor = System.Drawing.Color.White
        Me.SuL2lab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2lab.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SuL2lab.Location = New System.Drawing.Point(9, 512)
        Me.SuL2lab.Name = "SuL2lab"
        Me.SuL2lab.Size = New System.Drawing.Size(109, 24)
        Me.SuL2lab.TabIndex = 182
        Me.SuL2lab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox20.Location = New System.Drawing.Point(0, 9)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox20.TabIndex = 187
        Me.PictureBox20.TabStop = False
        '
        'SuL2at
        '
        Me.SuL2at.BackColor = System.Drawing.Color.Transparent
        Me.SuL2at.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2at.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2at.Location = New System.Drawing.Point(90, 209)
        Me.SuL2at.Name = "SuL2at"
        Me.SuL2at.Size = New System.Drawing.Size(30, 24)
        Me.SuL2at.TabIndex = 1
        Me.SuL2at.Text = "0"
        Me.SuL2at.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'SuL2ct
        '
        Me.SuL2ct.BackColor = System.Drawing.Color.LightGray
        Me.SuL2ct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2ct.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2ct.Location = New System.Drawing.Point(6, 110)
        Me.SuL2ct.Name = "SuL2ct"
        Me.SuL2ct.Size = New System.Drawing.Size(62, 31)
        Me.SuL2ct.TabIndex = 4
        Me.SuL2ct.Text = "0"
        Me.SuL2ct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SuL2cg
        '
        Me.SuL2cg.BackColor = System.Drawing.Color.LightGray
        Me.SuL2cg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2cg.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2cg.ForeColor = System.Drawing.Color.Green
        Me.SuL2cg.Location = New System.Drawing.Point(6, 141)
        Me.SuL2cg.Name = "SuL2cg"
        Me.SuL2cg.Size = New System.Drawing.Size(62, 31)
        Me.SuL2cg.TabIndex = 3
        Me.SuL2cg.Text = "0"
        Me.SuL2cg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox21.Location = New System.Drawing.Point(1, 106)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(126, 100)
        Me.PictureBox21.TabIndex = 186
        Me.PictureBox21.TabStop = False
        '
        'SuL2peak
        '
        Me.SuL2peak.BackColor = System.Drawing.Color.Transparent
        Me.SuL2peak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2peak.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2peak.Location = New System.Drawing.Point(92, 40)
        Me.SuL2peak.Name = "SuL2peak"
        Me.SuL2peak.Size = New System.Drawing.Size(32, 21)
        Me.SuL2peak.TabIndex = 188
        Me.SuL2peak.Text = "0"
        Me.SuL2peak.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SuL2cw
        '
        Me.SuL2cw.BackColor = System.Drawing.Color.Transparent
        Me.SuL2cw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL2cw.Font = New System.Drawing.Font("MS Reference Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL2cw.Location = New System.Drawing.Point(9, 9)
        Me.SuL2cw.Name = "SuL2cw"
        Me.SuL2cw.Size = New System.Drawing.Size(109, 47)
        Me.SuL2cw.TabIndex = 0
        Me.SuL2cw.Text = "0"
        Me.SuL2cw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Pstat1)
        Me.GroupBox1.Controls.Add(Me.SuL1ad)
        Me.GroupBox1.Controls.Add(Me.Nst1)
        Me.GroupBox1.Controls.Add(Me.SuL1pg)
        Me.GroupBox1.Controls.Add(Me.SuL1tcm)
        Me.GroupBox1.Controls.Add(Me.SuL1pm)
        Me.GroupBox1.Controls.Add(Me.SuP1bar)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.SuL1cm)
        Me.GroupBox1.Controls.Add(Me.PictureBox14)
        Me.GroupBox1.Controls.Add(Me.SuV1ag)
        Me.GroupBox1.Controls.Add(Me.SuL1lab)
        Me.GroupBox1.Controls.Add(Me.PictureBox17)
        Me.GroupBox1.Controls.Add(Me.SuL1at)
        Me.GroupBox1.Controls.Add(Me.SuL1ct)
        Me.GroupBox1.Controls.Add(Me.SuL1cg)
        Me.GroupBox1.Controls.Add(Me.PictureBox18)
        Me.GroupBox1.Controls.Add(Me.SuL1peak)
        Me.GroupBox1.Controls.Add(Me.SuL1cw)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(161, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(127, 544)
        Me.GroupBox1.TabIndex = 199
        Me.GroupBox1.TabStop = False
        '
        'Pstat1
        '
        Me.Pstat1.BackColor = System.Drawing.Color.Transparent
        Me.Pstat1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pstat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pstat1.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pstat1.Location = New System.Drawing.Point(37, 208)
        Me.Pstat1.Name = "Pstat1"
        Me.Pstat1.Size = New System.Drawing.Size(83, 27)
        Me.Pstat1.TabIndex = 199
        Me.Pstat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pstat1.Visible = False
        '
        'SuL1ad
        '
        Me.SuL1ad.BackColor = System.Drawing.Color.White
        Me.SuL1ad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1ad.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1ad.ForeColor = System.Drawing.Color.Black
        Me.SuL1ad.Location = New System.Drawing.Point(45, 209)
        Me.SuL1ad.Name = "SuL1ad"
        Me.SuL1ad.Size = New System.Drawing.Size(38, 24)
        Me.SuL1ad.TabIndex = 190
        Me.SuL1ad.Text = "0"
        Me.SuL1ad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nst1
        '
        Me.Nst1.BackColor = System.Drawing.Color.Transparent
        Me.Nst1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Nst1.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nst1.Location = New System.Drawing.Point(3, 209)
        Me.Nst1.Name = "Nst1"
        Me.Nst1.Size = New System.Drawing.Size(40, 24)
        Me.Nst1.TabIndex = 199
        Me.Nst1.Text = "-"
        Me.Nst1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SuL1pg
        '
        Me.SuL1pg.BackColor = System.Drawing.Color.LightGray
        Me.SuL1pg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1pg.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1pg.Location = New System.Drawing.Point(64, 141)
        Me.SuL1pg.Name = "SuL1pg"
        Me.SuL1pg.Size = New System.Drawing.Size(56, 31)
        Me.SuL1pg.TabIndex = 195
        Me.SuL1pg.Text = "0%"
        Me.SuL1pg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuL1tcm
        '
        Me.SuL1tcm.BackColor = System.Drawing.Color.Transparent
        Me.SuL1tcm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1tcm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1tcm.Location = New System.Drawing.Point(6, 80)
        Me.SuL1tcm.Name = "SuL1tcm"
        Me.SuL1tcm.Size = New System.Drawing.Size(114, 21)
        Me.SuL1tcm.TabIndex = 197
        Me.SuL1tcm.Text = "00:00:00"
        Me.SuL1tcm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuL1pm
        '
        Me.SuL1pm.BackColor = System.Drawing.Color.LightGray
        Me.SuL1pm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1pm.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1pm.Location = New System.Drawing.Point(64, 169)
        Me.SuL1pm.Name = "SuL1pm"
        Me.SuL1pm.Size = New System.Drawing.Size(56, 31)
        Me.SuL1pm.TabIndex = 194
        Me.SuL1pm.Text = "0%"
        Me.SuL1pm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuP1bar
        '
        Me.SuP1bar.BackColor = System.Drawing.SystemColors.Control
        Me.SuP1bar.ForeColor = System.Drawing.Color.Green
        Me.SuP1bar.Location = New System.Drawing.Point(6, 59)
        Me.SuP1bar.MarqueeAnimationSpeed = 1
        Me.SuP1bar.Name = "SuP1bar"
        Me.SuP1bar.Size = New System.Drawing.Size(114, 16)
        Me.SuP1bar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.SuP1bar.TabIndex = 192
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(4, 40)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(32, 21)
        Me.Label58.TabIndex = 192
        Me.Label58.Text = "0"
        '
        'SuL1cm
        '
        Me.SuL1cm.BackColor = System.Drawing.Color.LightGray
        Me.SuL1cm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1cm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1cm.ForeColor = System.Drawing.Color.Red
        Me.SuL1cm.Location = New System.Drawing.Point(6, 169)
        Me.SuL1cm.Name = "SuL1cm"
        Me.SuL1cm.Size = New System.Drawing.Size(53, 31)
        Me.SuL1cm.TabIndex = 2
        Me.SuL1cm.Text = "0"
        Me.SuL1cm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox14.Location = New System.Drawing.Point(124, 9)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox14.TabIndex = 186
        Me.PictureBox14.TabStop = False
        '
        'SuV1ag
        '
        Me.SuV1ag.BackColor = System.Drawing.SystemColors.Control
        Me.SuV1ag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SuV1ag.Font = New System.Drawing.Font("Consolas", 8.25!)
        Me.SuV1ag.Location = New System.Drawing.Point(2, 235)
        Me.SuV1ag.Name = "SuV1ag"
        Me.SuV1ag.Size = New System.Drawing.Size(124, 258)
        Me.SuV1ag.TabIndex = 183
        Me.SuV1ag.UseCompatibleStateImageBehavior = False
        '
        'SuL1lab
        '
        Me.SuL1lab.BackColor = System.Drawing.Color.White
        Me.SuL1lab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1lab.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SuL1lab.Location = New System.Drawing.Point(9, 512)
        Me.SuL1lab.Name = "SuL1lab"
        Me.SuL1lab.Size = New System.Drawing.Size(109, 24)
        Me.SuL1lab.TabIndex = 182
        Me.SuL1lab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox17.Location = New System.Drawing.Point(0, 9)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox17.TabIndex = 187
        Me.PictureBox17.TabStop = False
        '
        'SuL1at
        '
        Me.SuL1at.BackColor = System.Drawing.Color.Transparent
        Me.SuL1at.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1at.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1at.Location = New System.Drawing.Point(90, 209)
        Me.SuL1at.Name = "SuL1at"
        Me.SuL1at.Size = New System.Drawing.Size(30, 24)
        Me.SuL1at.TabIndex = 1
        Me.SuL1at.Text = "0"
        Me.SuL1at.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'SuL1ct
        '
        Me.SuL1ct.BackColor = System.Drawing.Color.LightGray
        Me.SuL1ct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1ct.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1ct.Location = New System.Drawing.Point(6, 110)
        Me.SuL1ct.Name = "SuL1ct"
        Me.SuL1ct.Size = New System.Drawing.Size(62, 31)
        Me.SuL1ct.TabIndex = 4
        Me.SuL1ct.Text = "0"
        Me.SuL1ct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SuL1cg
        '
        Me.SuL1cg.BackColor = System.Drawing.Color.LightGray
        Me.SuL1cg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1cg.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1cg.ForeColor = System.Drawing.Color.Green
        Me.SuL1cg.Location = New System.Drawing.Point(6, 141)
        Me.SuL1cg.Name = "SuL1cg"
        Me.SuL1cg.Size = New System.Drawing.Size(62, 31)
        Me.SuL1cg.TabIndex = 3
        Me.SuL1cg.Text = "0"
        Me.SuL1cg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox18.Location = New System.Drawing.Point(1, 106)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(126, 100)
        Me.PictureBox18.TabIndex = 186
        Me.PictureBox18.TabStop = False
        '
        'SuL1peak
        '
        Me.SuL1peak.BackColor = System.Drawing.Color.Transparent
        Me.SuL1peak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1peak.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1peak.Location = New System.Drawing.Point(92, 40)
        Me.SuL1peak.Name = "SuL1peak"
        Me.SuL1peak.Size = New System.Drawing.Size(32, 21)
        Me.SuL1peak.TabIndex = 188
        Me.SuL1peak.Text = "0"
        Me.SuL1peak.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SuL1cw
        '
        Me.SuL1cw.BackColor = System.Drawing.Color.Transparent
        Me.SuL1cw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL1cw.Font = New System.Drawing.Font("MS Reference Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL1cw.Location = New System.Drawing.Point(9, 9)
        Me.SuL1cw.Name = "SuL1cw"
        Me.SuL1cw.Size = New System.Drawing.Size(109, 47)
        Me.SuL1cw.TabIndex = 0
        Me.SuL1cw.Text = "0"
        Me.SuL1cw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBtime
        '
        Me.PBtime.BackColor = System.Drawing.Color.Transparent
        Me.PBtime.BackgroundImage = Global.telbeZa.My.Resources.Resources.Time_011
        Me.PBtime.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBtime.Location = New System.Drawing.Point(8, 90)
        Me.PBtime.Name = "PBtime"
        Me.PBtime.Size = New System.Drawing.Size(21, 21)
        Me.PBtime.TabIndex = 197
        Me.PBtime.TabStop = False
        '
        'PBtot
        '
        Me.PBtot.BackColor = System.Drawing.Color.Transparent
        Me.PBtot.BackgroundImage = Global.telbeZa.My.Resources.Resources.hoerer_grau_IN
        Me.PBtot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBtot.Location = New System.Drawing.Point(8, 125)
        Me.PBtot.Name = "PBtot"
        Me.PBtot.Size = New System.Drawing.Size(21, 21)
        Me.PBtot.TabIndex = 181
        Me.PBtot.TabStop = False
        '
        'PBmis
        '
        Me.PBmis.BackColor = System.Drawing.Color.Transparent
        Me.PBmis.BackgroundImage = Global.telbeZa.My.Resources.Resources.abbrechen
        Me.PBmis.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBmis.Location = New System.Drawing.Point(7, 183)
        Me.PBmis.Name = "PBmis"
        Me.PBmis.Size = New System.Drawing.Size(21, 21)
        Me.PBmis.TabIndex = 182
        Me.PBmis.TabStop = False
        '
        'PBpeak
        '
        Me.PBpeak.BackColor = System.Drawing.Color.Transparent
        Me.PBpeak.BackgroundImage = Global.telbeZa.My.Resources.Resources.Peak_012
        Me.PBpeak.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBpeak.Location = New System.Drawing.Point(8, 62)
        Me.PBpeak.Name = "PBpeak"
        Me.PBpeak.Size = New System.Drawing.Size(21, 21)
        Me.PBpeak.TabIndex = 189
        Me.PBpeak.TabStop = False
        '
        'PBagt
        '
        Me.PBagt.BackColor = System.Drawing.Color.Transparent
        Me.PBagt.BackgroundImage = Global.telbeZa.My.Resources.Resources.avatar_grau
        Me.PBagt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBagt.Location = New System.Drawing.Point(8, 216)
        Me.PBagt.Name = "PBagt"
        Me.PBagt.Size = New System.Drawing.Size(21, 21)
        Me.PBagt.TabIndex = 182
        Me.PBagt.TabStop = False
        '
        'PBans
        '
        Me.PBans.BackColor = System.Drawing.Color.Transparent
        Me.PBans.BackgroundImage = Global.telbeZa.My.Resources.Resources.ok
        Me.PBans.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBans.Location = New System.Drawing.Point(8, 154)
        Me.PBans.Name = "PBans"
        Me.PBans.Size = New System.Drawing.Size(21, 21)
        Me.PBans.TabIndex = 181
        Me.PBans.TabStop = False
        '
        'SuL0GB
        '
        Me.SuL0GB.Controls.Add(Me.Pstat0)
        Me.SuL0GB.Controls.Add(Me.SuL0ad)
        Me.SuL0GB.Controls.Add(Me.Nst0)
        Me.SuL0GB.Controls.Add(Me.SuL0pg)
        Me.SuL0GB.Controls.Add(Me.SuL0tcm)
        Me.SuL0GB.Controls.Add(Me.SuL0pm)
        Me.SuL0GB.Controls.Add(Me.SuP0bar)
        Me.SuL0GB.Controls.Add(Me.Label59)
        Me.SuL0GB.Controls.Add(Me.SuL0cm)
        Me.SuL0GB.Controls.Add(Me.PictureBox7)
        Me.SuL0GB.Controls.Add(Me.SuV0ag)
        Me.SuL0GB.Controls.Add(Me.SuL0lab)
        Me.SuL0GB.Controls.Add(Me.PictureBox11)
        Me.SuL0GB.Controls.Add(Me.SuL0at)
        Me.SuL0GB.Controls.Add(Me.SuL0ct)
        Me.SuL0GB.Controls.Add(Me.SuL0cg)
        Me.SuL0GB.Controls.Add(Me.PictureBox12)
        Me.SuL0GB.Controls.Add(Me.SuL0peak)
        Me.SuL0GB.Controls.Add(Me.SuL0cw)
        Me.SuL0GB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL0GB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL0GB.Location = New System.Drawing.Point(31, 7)
        Me.SuL0GB.Name = "SuL0GB"
        Me.SuL0GB.Size = New System.Drawing.Size(127, 544)
        Me.SuL0GB.TabIndex = 6
        Me.SuL0GB.TabStop = False
        '
        'Pstat0
        '
        Me.Pstat0.BackColor = System.Drawing.Color.Transparent
        Me.Pstat0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pstat0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pstat0.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pstat0.Location = New System.Drawing.Point(38, 208)
        Me.Pstat0.Name = "Pstat0"
        Me.Pstat0.Size = New System.Drawing.Size(83, 27)
        Me.Pstat0.TabIndex = 200
        Me.Pstat0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pstat0.Visible = False
        '
        'SuL0ad
        '
        Me.SuL0ad.BackColor = System.Drawing.Color.White
        Me.SuL0ad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL0ad.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL0ad.ForeColor = System.Drawing.Color.Black
        Me.SuL0ad.Location = New System.Drawing.Point(45, 209)
        Me.SuL0ad.Name = "SuL0ad"
        Me.SuL0ad.Size = New System.Drawing.Size(38, 24)
        Me.SuL0ad.TabIndex = 190
        Me.SuL0ad.Text = "0"
        Me.SuL0ad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nst0
        '
        Me.Nst0.BackColor = System.Drawing.Color.Transparent
        Me.Nst0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Nst0.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nst0.Location = New System.Drawing.Point(3, 209)
        Me.Nst0.Name = "Nst0"
        Me.Nst0.Size = New System.Drawing.Size(40, 24)
        Me.Nst0.TabIndex = 198
        Me.Nst0.Text = "-"
        Me.Nst0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SuL0pg
        '
        Me.SuL0pg.BackColor = System.Drawing.Color.LightGray
        Me.SuL0pg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL0pg.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL0pg.Location = New System.Drawing.Point(64, 141)
        Me.SuL0pg.Name = "SuL0pg"
        Me.SuL0pg.Size = New System.Drawing.Size(56, 31)
        Me.SuL0pg.TabIndex = 195
        Me.SuL0pg.Text = "0%"
        Me.SuL0pg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuL0tcm
        '
        Me.SuL0tcm.BackColor = System.Drawing.Color.Transparent
        Me.SuL0tcm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL0tcm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL0tcm.Location = New System.Drawing.Point(6, 80)
        Me.SuL0tcm.Name = "SuL0tcm"
        Me.SuL0tcm.Size = New System.Drawing.Size(114, 21)
        Me.SuL0tcm.TabIndex = 197
        Me.SuL0tcm.Text = "00:00:00"
        Me.SuL0tcm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuL0pm
        '
        Me.SuL0pm.BackColor = System.Drawing.Color.LightGray
        Me.SuL0pm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL0pm.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL0pm.Location = New System.Drawing.Point(64, 169)
        Me.SuL0pm.Name = "SuL0pm"
        Me.SuL0pm.Size = New System.Drawing.Size(56, 31)
        Me.SuL0pm.TabIndex = 194
        Me.SuL0pm.Text = "0%"
        Me.SuL0pm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuP0bar
        '
        Me.SuP0bar.BackColor = System.Drawing.SystemColors.Control
        Me.SuP0bar.ForeColor = System.Drawing.Color.Green
        Me.SuP0bar.Location = New System.Drawing.Point(6, 59)
        Me.SuP0bar.MarqueeAnimationSpeed = 1
        Me.SuP0bar.Name = "SuP0bar"
        Me.SuP0bar.Size = New System.Drawing.Size(114, 16)
        Me.SuP0bar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.SuP0bar.TabIndex = 192
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(4, 40)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(32, 21)
        Me.Label59.TabIndex = 192
        Me.Label59.Text = "0"
        '
        'SuL0cm
        '
        Me.SuL0cm.BackColor = System.Drawing.Color.LightGray
        Me.SuL0cm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL0cm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL0cm.ForeColor = System.Drawing.Color.Red
        Me.SuL0cm.Location = New System.Drawing.Point(6, 169)
        Me.SuL0cm.Name = "SuL0cm"
        Me.SuL0cm.Size = New System.Drawing.Size(53, 31)
        Me.SuL0cm.TabIndex = 2
        Me.SuL0cm.Text = "0"
        Me.SuL0cm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox7.Location = New System.Drawing.Point(124, 9)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox7.TabIndex = 186
        Me.PictureBox7.TabStop = False
        '
        'SuV0ag
        '
        Me.SuV0ag.BackColor = System.Drawing.SystemColors.Control
        Me.SuV0ag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SuV0ag.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuV0ag.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.SuV0ag.Location = New System.Drawing.Point(2, 235)
        Me.SuV0ag.MultiSelect = False
        Me.SuV0ag.Name = "SuV0ag"
        Me.SuV0ag.Size = New System.Drawing.Size(124, 258)
        Me.SuV0ag.TabIndex = 183
        Me.SuV0ag.UseCompatibleStateImageBehavior = False
        Me.SuV0ag.View = System.Windows.Forms.View.List
        '
        'SuL0lab
        '
        Me.SuL0lab.BackColor = System.Drawing.Color.White
        Me.SuL0lab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL0lab.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL0lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SuL0lab.Location = New System.Drawing.Point(9, 512)
        Me.SuL0lab.Name = "SuL0lab"
        Me.SuL0lab.Size = New System.Drawing.Size(109, 24)
        Me.SuL0lab.TabIndex = 182
        Me.SuL0lab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox11.Location = New System.Drawing.Point(0, 9)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox11.TabIndex = 187
        Me.PictureBox11.TabStop = False
        '
        'SuL0at
        '
        Me.SuL0at.BackColor = System.Drawing.Color.Transparent
        Me.SuL0at.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL0at.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL0at.Location = New System.Drawing.Point(90, 209)
        Me.SuL0at.Name = "SuL0at"
        Me.SuL0at.Size = New System.Drawing.Size(30, 24)
        Me.SuL0at.TabIndex = 1
        Me.SuL0at.Text = "0"
        Me.SuL0at.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'SuL0ct
        '
        Me.SuL0ct.BackColor = System.Drawing.Color.LightGray
        Me.SuL0ct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL0ct.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL0ct.Location = New System.Drawing.Point(6, 110)
        Me.SuL0ct.Name = "SuL0ct"
        Me.SuL0ct.Size = New System.Drawing.Size(62, 31)
        Me.SuL0ct.TabIndex = 4
        Me.SuL0ct.Text = "0"
        Me.SuL0ct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SuL0cg
        '
        Me.SuL0cg.BackColor = System.Drawing.Color.LightGray
        Me.SuL0cg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL0cg.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL0cg.ForeColor = System.Drawing.Color.Green
        Me.SuL0cg.Location = New System.Drawing.Point(6, 141)
        Me.SuL0cg.Name = "SuL0cg"
        Me.SuL0cg.Size = New System.Drawing.Size(62, 31)
    End Sub

End Class
