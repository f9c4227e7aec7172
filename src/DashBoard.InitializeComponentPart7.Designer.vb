Partial Public Class DashBoard
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Panel78
        '
        Me.Panel78.Location = New System.Drawing.Point(28, 102)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(95, 32)
        Me.Panel78.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(-861, 161)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 21)
        Me.Label5.TabIndex = 147
        Me.Label5.Text = "abandoned"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.White
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Controls.Add(Me.AH03TC)
        Me.Panel79.Location = New System.Drawing.Point(28, 69)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(95, 32)
        Me.Panel79.TabIndex = 21
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.White
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel80.Controls.Add(Me.AH03TWD)
        Me.Panel80.Controls.Add(Me.TextBox75)
        Me.Panel80.Controls.Add(Me.AH03TWM)
        Me.Panel80.Controls.Add(Me.AH03TWH)
        Me.Panel80.Controls.Add(Me.TextBox17)
        Me.Panel80.Controls.Add(Me.TextBox80)
        Me.Panel80.Controls.Add(Me.AH03TWS)
        Me.Panel80.Location = New System.Drawing.Point(28, 36)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(168, 32)
        Me.Panel80.TabIndex = 23
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.Color.White
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.ForeColor = System.Drawing.Color.Black
        Me.TextBox75.Location = New System.Drawing.Point(60, 3)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(10, 24)
        Me.TextBox75.TabIndex = 21
        Me.TextBox75.TabStop = False
        Me.TextBox75.Text = "."
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.Black
        Me.TextBox17.Location = New System.Drawing.Point(94, 3)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(10, 24)
        Me.TextBox17.TabIndex = 15
        Me.TextBox17.TabStop = False
        Me.TextBox17.Text = ":"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.White
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.ForeColor = System.Drawing.Color.Black
        Me.TextBox80.Location = New System.Drawing.Point(126, 3)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(10, 24)
        Me.TextBox80.TabIndex = 20
        Me.TextBox80.TabStop = False
        Me.TextBox80.Text = ":"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.White
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Controls.Add(Me.AH03AA)
        Me.Panel81.Location = New System.Drawing.Point(124, 102)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(40, 32)
        Me.Panel81.TabIndex = 22
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.White
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel86.Controls.Add(Me.AH03AWS)
        Me.Panel86.Controls.Add(Me.AH03AWM)
        Me.Panel86.Controls.Add(Me.TextBox88)
        Me.Panel86.Location = New System.Drawing.Point(269, 36)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(71, 32)
        Me.Panel86.TabIndex = 22
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.White
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.ForeColor = System.Drawing.Color.Black
        Me.TextBox88.Location = New System.Drawing.Point(21, 3)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(23, 24)
        Me.TextBox88.TabIndex = 15
        Me.TextBox88.TabStop = False
        Me.TextBox88.Text = ":"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel93
        '
        Me.Panel93.BackColor = System.Drawing.Color.White
        Me.Panel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel93.Controls.Add(Me.AH03PWS)
        Me.Panel93.Controls.Add(Me.AH03PWM)
        Me.Panel93.Controls.Add(Me.TextBox92)
        Me.Panel93.Location = New System.Drawing.Point(197, 36)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(71, 32)
        Me.Panel93.TabIndex = 21
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.White
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.ForeColor = System.Drawing.Color.Black
        Me.TextBox92.Location = New System.Drawing.Point(21, 3)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(23, 24)
        Me.TextBox92.TabIndex = 15
        Me.TextBox92.TabStop = False
        Me.TextBox92.Text = ":"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCBR
        '
        Me.LabelCBR.AutoSize = True
        Me.LabelCBR.BackColor = System.Drawing.Color.Transparent
        Me.LabelCBR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelCBR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCBR.Location = New System.Drawing.Point(726, 567)
        Me.LabelCBR.Name = "LabelCBR"
        Me.LabelCBR.Size = New System.Drawing.Size(35, 16)
        Me.LabelCBR.TabIndex = 213
        Me.LabelCBR.Text = "CBR"
        '
        'PWTB
        '
        Me.PWTB.BackColor = System.Drawing.Color.DarkGray
        Me.PWTB.Location = New System.Drawing.Point(74, 4)
        Me.PWTB.Name = "PWTB"
        Me.PWTB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PWTB.Size = New System.Drawing.Size(53, 20)
        Me.PWTB.TabIndex = 215
        Me.PWTB.TabStop = False
        Me.PWTB.Visible = False
        '
        'GoKonfig
        '
        Me.GoKonfig.BackColor = System.Drawing.Color.Silver
        Me.GoKonfig.BackgroundImage = Global.telbeZa.My.Resources.Resources.einstellungen_inaktiv
        Me.GoKonfig.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GoKonfig.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.GoKonfig.FlatAppearance.BorderSize = 0
        Me.GoKonfig.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GoKonfig.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GoKonfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GoKonfig.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoKonfig.ForeColor = System.Drawing.Color.Transparent
        Me.GoKonfig.Location = New System.Drawing.Point(26, 4)
        Me.GoKonfig.Name = "GoKonfig"
        Me.GoKonfig.Size = New System.Drawing.Size(21, 21)
        Me.GoKonfig.TabIndex = 214
        Me.GoKonfig.UseVisualStyleBackColor = False
        '
        'Statistics
        '
        Me.Statistics.BackColor = System.Drawing.Color.Silver
        Me.Statistics.BackgroundImage = Global.telbeZa.My.Resources.Resources.rufliste_inaktiv
        Me.Statistics.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Statistics.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Statistics.FlatAppearance.BorderSize = 0
        Me.Statistics.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Statistics.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Statistics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Statistics.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Statistics.ForeColor = System.Drawing.Color.Transparent
        Me.Statistics.Location = New System.Drawing.Point(706, 2)
        Me.Statistics.Name = "Statistics"
        Me.Statistics.Size = New System.Drawing.Size(21, 21)
        Me.Statistics.TabIndex = 217
        Me.Statistics.UseVisualStyleBackColor = False
        Me.Statistics.Visible = False
        '
        'Job4
        '
        Me.Job4.BackColor = System.Drawing.Color.DimGray
        Me.Job4.BackgroundImage = Global.telbeZa.My.Resources.Resources.Duchsch_012
        Me.Job4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Job4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Job4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.Job4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Job4.ForeColor = System.Drawing.Color.White
        Me.Job4.Location = New System.Drawing.Point(21, 393)
        Me.Job4.Name = "Job4"
        Me.Job4.Size = New System.Drawing.Size(51, 22)
        Me.Job4.TabIndex = 194
        Me.Job4.UseVisualStyleBackColor = False
        Me.Job4.Visible = False
        '
        'Job3
        '
        Me.Job3.BackColor = System.Drawing.Color.DimGray
        Me.Job3.BackgroundImage = Global.telbeZa.My.Resources.Resources.Peak_012
        Me.Job3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Job3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Job3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.Job3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Job3.ForeColor = System.Drawing.Color.White
        Me.Job3.Location = New System.Drawing.Point(21, 368)
        Me.Job3.Name = "Job3"
        Me.Job3.Size = New System.Drawing.Size(51, 22)
        Me.Job3.TabIndex = 193
        Me.Job3.UseVisualStyleBackColor = False
        Me.Job3.Visible = False
        '
        'Job5
        '
        Me.Job5.BackColor = System.Drawing.Color.DimGray
        Me.Job5.BackgroundImage = Global.telbeZa.My.Resources.Resources.hoerer_grau_OUT
        Me.Job5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Job5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Job5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.Job5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Job5.ForeColor = System.Drawing.Color.White
        Me.Job5.Location = New System.Drawing.Point(21, 318)
        Me.Job5.Name = "Job5"
        Me.Job5.Size = New System.Drawing.Size(51, 22)
        Me.Job5.TabIndex = 192
        Me.Job5.UseVisualStyleBackColor = False
        '
        'Job2
        '
        Me.Job2.BackColor = System.Drawing.Color.DimGray
        Me.Job2.BackgroundImage = Global.telbeZa.My.Resources.Resources.activity
        Me.Job2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Job2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Job2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.Job2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Job2.ForeColor = System.Drawing.Color.White
        Me.Job2.Location = New System.Drawing.Point(21, 293)
        Me.Job2.Name = "Job2"
        Me.Job2.Size = New System.Drawing.Size(51, 22)
        Me.Job2.TabIndex = 191
        Me.Job2.UseVisualStyleBackColor = False
        '
        'Job1
        '
        Me.Job1.BackColor = System.Drawing.Color.DimGray
        Me.Job1.BackgroundImage = Global.telbeZa.My.Resources.Resources.Time_011
        Me.Job1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Job1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Job1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.Job1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Job1.ForeColor = System.Drawing.Color.White
        Me.Job1.Location = New System.Drawing.Point(21, 343)
        Me.Job1.Name = "Job1"
        Me.Job1.Size = New System.Drawing.Size(51, 22)
        Me.Job1.TabIndex = 189
        Me.Job1.UseVisualStyleBackColor = False
        Me.Job1.Visible = False
        '
        'Job0
        '
        Me.Job0.BackColor = System.Drawing.Color.DimGray
        Me.Job0.BackgroundImage = Global.telbeZa.My.Resources.Resources.avatar_grau
        Me.Job0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Job0.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Job0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.Job0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Job0.ForeColor = System.Drawing.Color.White
        Me.Job0.Location = New System.Drawing.Point(21, 268)
        Me.Job0.Name = "Job0"
        Me.Job0.Size = New System.Drawing.Size(51, 22)
        Me.Job0.TabIndex = 188
        Me.Job0.UseVisualStyleBackColor = False
        '
        'Stun24
        '
        Me.Stun24.BackColor = System.Drawing.Color.Transparent
        Me.Stun24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Stun24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Stun24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.Stun24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Stun24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stun24.ForeColor = System.Drawing.Color.Black
        Me.Stun24.Location = New System.Drawing.Point(116, 260)
        Me.Stun24.Name = "Stun24"
        Me.Stun24.Size = New System.Drawing.Size(51, 22)
        Me.Stun24.TabIndex = 202
        Me.Stun24.Text = "24h"
        Me.Stun24.UseVisualStyleBackColor = False
        '
        'LoadHeute
        '
        Me.LoadHeute.BackColor = System.Drawing.Color.Orange
        Me.LoadHeute.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LoadHeute.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.LoadHeute.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.LoadHeute.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadHeute.ForeColor = System.Drawing.Color.White
        Me.LoadHeute.Location = New System.Drawing.Point(21, 30)
        Me.LoadHeute.Name = "LoadHeute"
        Me.LoadHeute.Size = New System.Drawing.Size(51, 22)
        Me.LoadHeute.TabIndex = 0
        Me.LoadHeute.Text = "Online"
        Me.LoadHeute.UseVisualStyleBackColor = False
        '
        'LoadDay
        '
        Me.LoadDay.BackColor = System.Drawing.Color.DimGray
        Me.LoadDay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LoadDay.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.LoadDay.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.LoadDay.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.LoadDay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadDay.ForeColor = System.Drawing.Color.White
        Me.LoadDay.Location = New System.Drawing.Point(21, 55)
        Me.LoadDay.Name = "LoadDay"
        Me.LoadDay.Size = New System.Drawing.Size(51, 22)
        Me.LoadDay.TabIndex = 0
        Me.LoadDay.Text = "Date"
        Me.LoadDay.UseVisualStyleBackColor = False
        '
        'PBCalls
        '
        Me.PBCalls.BackColor = System.Drawing.Color.Transparent
        Me.PBCalls.BackgroundImage = Global.telbeZa.My.Resources.Resources.rufliste_inaktiv
        Me.PBCalls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBCalls.Location = New System.Drawing.Point(8, 29)
        Me.PBCalls.Name = "PBCalls"
        Me.PBCalls.Size = New System.Drawing.Size(21, 21)
        Me.PBCalls.TabIndex = 194
        Me.PBCalls.TabStop = False
        '
        'Job6
        '
        Me.Job6.BackColor = System.Drawing.Color.DimGray
        Me.Job6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Job6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Job6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.Job6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Job6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Job6.ForeColor = System.Drawing.Color.Black
        Me.Job6.Location = New System.Drawing.Point(21, 418)
        Me.Job6.Name = "Job6"
        Me.Job6.Size = New System.Drawing.Size(51, 22)
        Me.Job6.TabIndex = 218
        Me.Job6.Text = ">T"
        Me.Job6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Job6.UseVisualStyleBackColor = False
        '
        'Job7
        '
        Me.Job7.BackColor = System.Drawing.Color.DimGray
        Me.Job7.BackgroundImage = Global.telbeZa.My.Resources.Resources.PauseT
        Me.Job7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Job7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Job7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.Job7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Job7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Job7.ForeColor = System.Drawing.Color.Black
        Me.Job7.Location = New System.Drawing.Point(21, 443)
        Me.Job7.Name = "Job7"
        Me.Job7.Size = New System.Drawing.Size(51, 22)
        Me.Job7.TabIndex = 223
        Me.Job7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Job7.UseVisualStyleBackColor = False
        '
        'Job8
        '
        Me.Job8.BackColor = System.Drawing.Color.DimGray
        Me.Job8.BackgroundImage = Global.telbeZa.My.Resources.Resources.activity2
        Me.Job8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Job8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Job8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.Job8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Job8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Job8.ForeColor = System.Drawing.Color.Black
        Me.Job8.Location = New System.Drawing.Point(21, 468)
        Me.Job8.Name = "Job8"
        Me.Job8.Size = New System.Drawing.Size(51, 22)
        Me.Job8.TabIndex = 224
        Me.Job8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Job8.UseVisualStyleBackColor = False
        '
        'ButWeek
        '
        Me.ButWeek.BackColor = System.Drawing.Color.DimGray
        Me.ButWeek.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButWeek.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButWeek.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.ButWeek.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.ButWeek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButWeek.ForeColor = System.Drawing.Color.White
        Me.ButWeek.Location = New System.Drawing.Point(21, 164)
        Me.ButWeek.Name = "ButWeek"
        Me.ButWeek.Size = New System.Drawing.Size(51, 22)
        Me.ButWeek.TabIndex = 226
        Me.ButWeek.Text = "Week"
        Me.ButWeek.UseVisualStyleBackColor = False
        '
        'StatHelp
        '
        Me.StatHelp.BackColor = System.Drawing.Color.Silver
        Me.StatHelp.BackgroundImage = Global.telbeZa.My.Resources.Resources.hilfe
        Me.StatHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.StatHelp.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.StatHelp.FlatAppearance.BorderSize = 0
        Me.StatHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.StatHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatHelp.ForeColor = System.Drawing.Color.Black
        Me.StatHelp.Location = New System.Drawing.Point(680, 2)
        Me.StatHelp.Name = "StatHelp"
        Me.StatHelp.Size = New System.Drawing.Size(21, 21)
        Me.StatHelp.TabIndex = 227
        Me.StatHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StatHelp.UseVisualStyleBackColor = False
        Me.StatHelp.Visible = False
        '
        'ButMonth
        '
        Me.ButMonth.BackColor = System.Drawing.Color.DimGray
        Me.ButMonth.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButMonth.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButMonth.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.ButMonth.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.ButMonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButMonth.ForeColor = System.Drawing.Color.White
        Me.ButMonth.Location = New System.Drawing.Point(21, 192)
        Me.ButMonth.Name = "ButMonth"
        Me.ButMonth.Size = New System.Drawing.Size(51, 22)
        Me.ButMonth.TabIndex = 230
        Me.ButMonth.Text = "Month"
        Me.ButMonth.UseVisualStyleBackColor = False
        '
        'Lab_W
        '
        Me.Lab_W.AutoSize = True
        Me.Lab_W.Location = New System.Drawing.Point(638, 553)
        Me.Lab_W.Name = "Lab_W"
        Me.Lab_W.Size = New System.Drawing.Size(39, 13)
        Me.Lab_W.TabIndex = 197
        Me.Lab_W.Text = "Label2"
        Me.Lab_W.Visible = False
        '
        'Lab_C
        '
        Me.Lab_C.AutoSize = True
        Me.Lab_C.Location = New System.Drawing.Point(676, 553)
        Me.Lab_C.Name = "Lab_C"
        Me.Lab_C.Size = New System.Drawing.Size(39, 13)
        Me.Lab_C.TabIndex = 198
        Me.Lab_C.Text = "Label2"
        Me.Lab_C.Visible = False
        '
        'Lab_A
        '
        Me.Lab_A.AutoSize = True
        Me.Lab_A.Location = New System.Drawing.Point(715, 553)
        Me.Lab_A.Name = "Lab_A"
        Me.Lab_A.Size = New System.Drawing.Size(39, 13)
        Me.Lab_A.TabIndex = 199
        Me.Lab_A.Text = "Label2"
        Me.Lab_A.Visible = False
        '
        'Lab_T
        '
        Me.Lab_T.AutoSize = True
        Me.Lab_T.Location = New System.Drawing.Point(760, 553)
        Me.Lab_T.Name = "Lab_T"
        Me.Lab_T.Size = New System.Drawing.Size(39, 13)
        Me.Lab_T.TabIndex = 200
        Me.Lab_T.Text = "Label2"
        Me.Lab_T.Visible = False
        '
        'Lab_V
        '
        Me.Lab_V.AutoSize = True
        Me.Lab_V.Location = New System.Drawing.Point(548, 553)
        Me.Lab_V.Name = "Lab_V"
        Me.Lab_V.Size = New System.Drawing.Size(39, 13)
        Me.Lab_V.TabIndex = 203
        Me.Lab_V.Text = "Label2"
        Me.Lab_V.Visible = False
        '
        'Lab_P
        '
        Me.Lab_P.AutoSize = True
        Me.Lab_P.Location = New System.Drawing.Point(593, 553)
        Me.Lab_P.Name = "Lab_P"
        Me.Lab_P.Size = New System.Drawing.Size(39, 13)
        Me.Lab_P.TabIndex = 204
        Me.Lab_P.Text = "Label2"
        Me.Lab_P.Visible = False
        '
        'InnoUeberschrift
        '
        Me.InnoUeberschrift.BackColor = System.Drawing.Color.Silver
        Me.InnoUeberschrift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.InnoUeberschrift.Location = New System.Drawing.Point(0, 0)
        Me.InnoUeberschrift.Name = "InnoUeberschrift"
        Me.InnoUeberschrift.Size = New System.Drawing.Size(817, 26)
        Me.InnoUeberschrift.TabIndex = 212
        Me.InnoUeberschrift.Text = "Dashboard"
        Me.InnoUeberschrift.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLabel1
        '
        Me.PLabel1.BackColor = System.Drawing.Color.Silver
        Me.PLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLabel1.ForeColor = System.Drawing.Color.Black
        Me.PLabel1.Location = New System.Drawing.Point(127, 6)
        Me.PLabel1.Name = "PLabel1"
        Me.PLabel1.Size = New System.Drawing.Size(57, 17)
        Me.PLabel1.TabIndex = 216
        Me.PLabel1.Text = "Password"
        Me.PLabel1.Visible = False
        '
        'Stat
        '
        Me.Stat.Controls.Add(Me.SeMi)
        Me.Stat.Controls.Add(Me.BisH)
        Me.Stat.Controls.Add(Me.NOwe)
        Me.Stat.Controls.Add(Me.PB1)
        Me.Stat.Controls.Add(Me.Label55)
        Me.Stat.Controls.Add(Me.Von)
        Me.Stat.Controls.Add(Me.Label54)
        Me.Stat.Controls.Add(Me.Label50)
        Me.Stat.Controls.Add(Me.Label49)
        Me.Stat.Controls.Add(Me.myMail)
        Me.Stat.Controls.Add(Me.SP1Monat)
        Me.Stat.Controls.Add(Me.ButMonth)
        Me.Stat.Controls.Add(Me.ProgBar)
        Me.Stat.Controls.Add(Me.CBval2)
        Me.Stat.Controls.Add(Me.CBval1)
        Me.Stat.Controls.Add(Me.PB2)
        Me.Stat.Controls.Add(Me.ButWeek)
        Me.Stat.Controls.Add(Me.OUTmessage)
        Me.Stat.Controls.Add(Me.Job8)
        Me.Stat.Controls.Add(Me.Job7)
        Me.Stat.Controls.Add(Me.Labx)
        Me.Stat.Controls.Add(Me.PBx)
        Me.Stat.Controls.Add(Me.xDurchschn)
        Me.Stat.Controls.Add(Me.MyStatus)
        Me.Stat.Controls.Add(Me.Job6)
        Me.Stat.Controls.Add(Me.ListBox1)
        Me.Stat.Controls.Add(Me.L152)
        Me.Stat.Controls.Add(Me.L153)
        Me.Stat.Controls.Add(Me.L151)
        Me.Stat.Controls.Add(Me.Header)
        Me.Stat.Controls.Add(Me.PictureBox6)
        Me.Stat.Controls.Add(Me.PictureBox5)
        Me.Stat.Controls.Add(Me.PictureBox4)
        Me.Stat.Controls.Add(Me.Label52)
        Me.Stat.Controls.Add(Me.Label51)
        Me.Stat.Controls.Add(Me.Tab2Beschr)
        Me.Stat.Controls.Add(Me.PictureBox3)
        Me.Stat.Controls.Add(Me.PictureBox1)
        Me.Stat.Controls.Add(Me.Stun24)
        Me.Stat.Controls.Add(Me.StundenP)
        Me.Stat.Controls.Add(Me.PB2Summ)
        Me.Stat.Controls.Add(Me.PictureBox2)
        Me.Stat.Controls.Add(Me.GespAN)
        Me.Stat.Controls.Add(Me.GespVE)
        Me.Stat.Controls.Add(Me.GespDS)
        Me.Stat.Controls.Add(Me.Job4)
        Me.Stat.Controls.Add(Me.Job3)
        Me.Stat.Controls.Add(Me.Job5)
        Me.Stat.Controls.Add(Me.Job2)
        Me.Stat.Controls.Add(Me.Label47)
        Me.Stat.Controls.Add(Me.Job1)
        Me.Stat.Controls.Add(Me.Job0)
        Me.Stat.Controls.Add(Me.PB2unit)
        Me.Stat.Controls.Add(Me.PB2_Peak)
        Me.Stat.Controls.Add(Me.Label45)
        Me.Stat.Controls.Add(Me.SP1Wochentag)
        Me.Stat.Controls.Add(Me.ZurD)
        Me.Stat.Controls.Add(Me.VorT)
        Me.Stat.Controls.Add(Me.PB1geP)
        Me.Stat.Controls.Add(Me.PB1miP)
        Me.Stat.Controls.Add(Me.PB1beP)
        Me.Stat.Controls.Add(Me.PB1missed)
        Me.Stat.Controls.Add(Me.PB1beantw)
        Me.Stat.Controls.Add(Me.PB1Gesp)
        Me.Stat.Controls.Add(Me.LoadHeute)
        Me.Stat.Controls.Add(Me.Fjahr)
        Me.Stat.Controls.Add(Me.Fmonat)
        Me.Stat.Controls.Add(Me.Label44)
        Me.Stat.Controls.Add(Me.HeuteDatum)
        Me.Stat.Controls.Add(Me.StatDatum)
        Me.Stat.Controls.Add(Me.PB1_Peak)
        Me.Stat.Controls.Add(Me.Label42)
        Me.Stat.Controls.Add(Me.PB1_Label)
        Me.Stat.Controls.Add(Me.LoadDay)
        Me.Stat.Controls.Add(Me.Ftag)
        Me.Stat.Controls.Add(Me.Label48)
        Me.Stat.Location = New System.Drawing.Point(833, 7)
        Me.Stat.Name = "Stat"
        Me.Stat.Size = New System.Drawing.Size(813, 580)
        Me.Stat.TabIndex = 218
        Me.Stat.TabStop = False
        Me.Stat.Visible = False
        '
        'SeMi
        '
        Me.SeMi.BackColor = System.Drawing.Color.Transparent
        Me.SeMi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.SeMi.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SeMi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.SeMi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SeMi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeMi.ForeColor = System.Drawing.Color.Black
        Me.SeMi.Location = New System.Drawing.Point(116, 443)
        Me.SeMi.Name = "SeMi"
        Me.SeMi.Size = New System.Drawing.Size(51, 22)
        Me.SeMi.TabIndex = 201
        Me.SeMi.Text = "-"
        Me.SeMi.UseVisualStyleBackColor = False
        '
        'BisH
        '
        Me.BisH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BisH.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BisH.Location = New System.Drawing.Point(124, 87)
        Me.BisH.MaxLength = 2
        Me.BisH.Name = "BisH"
        Me.BisH.Size = New System.Drawing.Size(20, 22)
        Me.BisH.TabIndex = 237
        Me.BisH.Text = "24"
        Me.BisH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NOwe
        '
        Me.NOwe.AutoSize = True
        Me.NOwe.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NOwe.Location = New System.Drawing.Point(76, 182)
        Me.NOwe.Name = "NOwe"
        Me.NOwe.Size = New System.Drawing.Size(53, 16)
        Me.NOwe.TabIndex = 236
        Me.NOwe.Text = "No WE"
        Me.NOwe.UseVisualStyleBackColor = True
        '
        'PB1
        '
        Me.PB1.BackColor = System.Drawing.Color.White
        Me.PB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.InitialImage = Nothing
        Me.PB1.Location = New System.Drawing.Point(173, 55)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(483, 200)
        Me.PB1.TabIndex = 151
        Me.PB1.TabStop = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(141, 87)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(32, 20)
        Me.Label55.TabIndex = 241
        Me.Label55.Text = ":00"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Von
        '
        Me.Von.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Von.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Von.Location = New System.Drawing.Point(76, 87)
        Me.Von.MaxLength = 2
        Me.Von.Name = "Von"
        Me.Von.Size = New System.Drawing.Size(20, 22)
        Me.Von.TabIndex = 238
        Me.Von.Text = "00"
        Me.Von.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(93, 87)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(42, 20)
        Me.Label54.TabIndex = 240
        Me.Label54.Text = ":00-"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(668, 9)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(114, 22)
        Me.Label50.TabIndex = 234
        Me.Label50.Text = "Average "
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label50.Visible = False
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(662, 27)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(114, 22)
        Me.Label49.TabIndex = 233
        Me.Label49.Text = "Calls"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label49.Visible = False
        '
        'myMail
        '
        Me.myMail.BackColor = System.Drawing.Color.Transparent
        Me.myMail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.myMail.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.myMail.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.myMail.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.myMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.myMail.ForeColor = System.Drawing.Color.Black
        Me.myMail.Location = New System.Drawing.Point(21, 228)
        Me.myMail.Name = "myMail"
        Me.myMail.Size = New System.Drawing.Size(51, 22)
        Me.myMail.TabIndex = 232
        Me.myMail.Text = "Mail"
        Me.myMail.UseVisualStyleBackColor = False
        Me.myMail.Visible = False
        '
        'SP1Monat
        '
        Me.SP1Monat.BackColor = System.Drawing.Color.Transparent
        Me.SP1Monat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SP1Monat.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SP1Monat.ForeColor = System.Drawing.Color.Black
        Me.SP1Monat.Location = New System.Drawing.Point(383, 553)
        Me.SP1Monat.Name = "SP1Monat"
        Me.SP1Monat.Size = New System.Drawing.Size(175, 16)
        Me.SP1Monat.TabIndex = 231
        Me.SP1Monat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SP1Monat.Visible = False
        '
        'ProgBar
        '
        Me.ProgBar.ForeColor = System.Drawing.Color.Orange
        Me.ProgBar.Location = New System.Drawing.Point(173, 9)
        Me.ProgBar.Name = "ProgBar"
        Me.ProgBar.Size = New System.Drawing.Size(483, 10)
        Me.ProgBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgBar.TabIndex = 229
        Me.ProgBar.Visible = False
        '
        'CBval2
        '
        Me.CBval2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBval2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBval2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBval2.FormattingEnabled = True
        Me.CBval2.Location = New System.Drawing.Point(438, 496)
        Me.CBval2.MaxDropDownItems = 15
        Me.CBval2.Name = "CBval2"
        Me.CBval2.Size = New System.Drawing.Size(218, 22)
        Me.CBval2.TabIndex = 228
        '
        'CBval1
        '
        Me.CBval1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBval1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBval1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBval1.FormattingEnabled = True
        Me.CBval1.Location = New System.Drawing.Point(438, 27)
        Me.CBval1.MaxDropDownItems = 15
        Me.CBval1.Name = "CBval1"
        Me.CBval1.Size = New System.Drawing.Size(218, 22)
        Me.CBval1.TabIndex = 227
        '
        'PB2
        '
        Me.PB2.BackColor = System.Drawing.Color.White
        Me.PB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB2.Location = New System.Drawing.Point(173, 290)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(483, 200)
        Me.PB2.TabIndex = 179
        Me.PB2.TabStop = False
        '
        'OUTmessage
        '
        Me.OUTmessage.BackColor = System.Drawing.Color.Transparent
        Me.OUTmessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OUTmessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OUTmessage.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OUTmessage.ForeColor = System.Drawing.Color.Black
        Me.OUTmessage.Location = New System.Drawing.Point(248, 544)
        Me.OUTmessage.Name = "OUTmessage"
        Me.OUTmessage.Size = New System.Drawing.Size(72, 26)
        Me.OUTmessage.TabIndex = 225
        Me.OUTmessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OUTmessage.Visible = False
        '
        'Labx
        '
        Me.Labx.BackColor = System.Drawing.Color.Transparent
        Me.Labx.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labx.ForeColor = System.Drawing.Color.Black
        Me.Labx.Location = New System.Drawing.Point(758, 319)
        Me.Labx.Name = "Labx"
        Me.Labx.Size = New System.Drawing.Size(48, 21)
        Me.Labx.TabIndex = 222
        Me.Labx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Labx.Visible = False
        '
        'PBx
        '
        Me.PBx.BackColor = System.Drawing.Color.Transparent
        Me.PBx.BackgroundImage = Global.telbeZa.My.Resources.Resources.Duchsch_012
        Me.PBx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBx.Location = New System.Drawing.Point(731, 318)
        Me.PBx.Name = "PBx"
        Me.PBx.Size = New System.Drawing.Size(21, 21)
        Me.PBx.TabIndex = 221
        Me.PBx.TabStop = False
        Me.PBx.Visible = False
        '
        'xDurchschn
        '
        Me.xDurchschn.BackColor = System.Drawing.Color.Transparent
        Me.xDurchschn.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xDurchschn.ForeColor = System.Drawing.Color.Black
        Me.xDurchschn.Location = New System.Drawing.Point(638, 318)
        Me.xDurchschn.Name = "xDurchschn"
        Me.xDurchschn.Size = New System.Drawing.Size(87, 21)
        Me.xDurchschn.TabIndex = 220
        Me.xDurchschn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MyStatus
        '
        Me.MyStatus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyStatus.Location = New System.Drawing.Point(146, 30)
        Me.MyStatus.Name = "MyStatus"
        Me.MyStatus.Size = New System.Drawing.Size(21, 21)
        Me.MyStatus.TabIndex = 219
        Me.MyStatus.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(140, 549)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(75, 17)
        Me.ListBox1.TabIndex = 217
        Me.ListBox1.Visible = False
        '
        'L152
        '
        Me.L152.BackColor = System.Drawing.Color.Transparent
        Me.L152.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L152.ForeColor = System.Drawing.Color.Black
        Me.L152.Location = New System.Drawing.Point(758, 211)
        Me.L152.Name = "L152"
        Me.L152.Size = New System.Drawing.Size(48, 21)
        Me.L152.TabIndex = 216
        Me.L152.Text = "in 15'"
        Me.L152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L153
        '
        Me.L153.BackColor = System.Drawing.Color.Transparent
        Me.L153.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L153.ForeColor = System.Drawing.Color.Black
        Me.L153.Location = New System.Drawing.Point(758, 235)
        Me.L153.Name = "L153"
        Me.L153.Size = New System.Drawing.Size(48, 21)
        Me.L153.TabIndex = 215
        Me.L153.Text = "in 15'"
        Me.L153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L151
        '
        Me.L151.BackColor = System.Drawing.Color.Transparent
        Me.L151.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L151.ForeColor = System.Drawing.Color.Black
        Me.L151.Location = New System.Drawing.Point(758, 188)
        Me.L151.Name = "L151"
        Me.L151.Size = New System.Drawing.Size(48, 21)
        Me.L151.TabIndex = 214
        Me.L151.Text = "in 15'"
        Me.L151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Header
        '
        Me.Header.BackColor = System.Drawing.Color.Transparent
        Me.Header.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Header.ForeColor = System.Drawing.Color.Black
        Me.Header.Location = New System.Drawing.Point(173, 36)
        Me.Header.Name = "Header"
        Me.Header.Size = New System.Drawing.Size(269, 16)
        Me.Header.TabIndex = 212
        Me.Header.Text = "-"
        Me.Header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Blue
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(780, 529)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 21)
        Me.PictureBox6.TabIndex = 211
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Red
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(663, 55)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 21)
        Me.PictureBox5.TabIndex = 210
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Green
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(663, 72)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 21)
        Me.PictureBox4.TabIndex = 209
        Me.PictureBox4.TabStop = False
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(679, 72)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(114, 22)
        Me.Label52.TabIndex = 208
        Me.Label52.Text = "Answered calls"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(679, 53)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(114, 22)
        Me.Label51.TabIndex = 207
        Me.Label51.Text = "Lost calls"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tab2Beschr
        '
        Me.Tab2Beschr.BackColor = System.Drawing.Color.Transparent
        Me.Tab2Beschr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tab2Beschr.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab2Beschr.ForeColor = System.Drawing.Color.Blue
        Me.Tab2Beschr.Location = New System.Drawing.Point(657, 290)
        Me.Tab2Beschr.Name = "Tab2Beschr"
        Me.Tab2Beschr.Size = New System.Drawing.Size(230, 22)
        Me.Tab2Beschr.TabIndex = 206
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = Global.telbeZa.My.Resources.Resources.Duchsch_012
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(731, 211)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox3.TabIndex = 204
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = Global.telbeZa.My.Resources.Resources.Duchsch_012
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(731, 234)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox1.TabIndex = 203
        Me.PictureBox1.TabStop = False
        '
        'StundenP
        '
        Me.StundenP.BackColor = System.Drawing.Color.Transparent
        Me.StundenP.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StundenP.ForeColor = System.Drawing.Color.Black
        Me.StundenP.Location = New System.Drawing.Point(102, 487)
        Me.StundenP.Name = "StundenP"
        Me.StundenP.Size = New System.Drawing.Size(65, 25)
        Me.StundenP.TabIndex = 200
        Me.StundenP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PB2Summ
        '
        Me.PB2Summ.BackColor = System.Drawing.Color.Transparent
        Me.PB2Summ.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB2Summ.ForeColor = System.Drawing.Color.Black
        Me.PB2Summ.Location = New System.Drawing.Point(657, 314)
        Me.PB2Summ.Name = "PB2Summ"
        Me.PB2Summ.Size = New System.Drawing.Size(65, 21)
        Me.PB2Summ.TabIndex = 199
        Me.PB2Summ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = Global.telbeZa.My.Resources.Resources.Duchsch_012
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
    End Sub

End Class
