Partial Class DashBoard
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'DWTPB
        '
        Me.DWTPB.Size = New System.Drawing.Size(671, 49)
        Me.DWTPB.Step = 1
        Me.DWTPB.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.DWTPB.TabIndex = 152
        '
        'DWTthov
        '
        Me.DWTthov.AutoSize = True
        Me.DWTthov.BackColor = System.Drawing.SystemColors.Control
        Me.DWTthov.ForeColor = System.Drawing.Color.Red
        Me.DWTthov.Location = New System.Drawing.Point(92, 32)
        Me.DWTthov.Name = "DWTthov"
        Me.DWTthov.Size = New System.Drawing.Size(130, 16)
        Me.DWTthov.TabIndex = 179
        Me.DWTthov.Text = "threshold overflow!"
        Me.DWTthov.Visible = False
        '
        'DWTLt
        '
        Me.DWTLt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DWTLt.Location = New System.Drawing.Point(7, 30)
        Me.DWTLt.Name = "DWTLt"
        Me.DWTLt.Size = New System.Drawing.Size(70, 18)
        Me.DWTLt.TabIndex = 173
        Me.DWTLt.Text = "seconds"
        Me.DWTLt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DWTmax
        '
        Me.DWTmax.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DWTmax.Location = New System.Drawing.Point(717, 23)
        Me.DWTmax.Name = "DWTmax"
        Me.DWTmax.Size = New System.Drawing.Size(47, 24)
        Me.DWTmax.TabIndex = 163
        Me.DWTmax.Text = "30"
        Me.DWTmax.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.AH02)
        Me.TabPage2.Controls.Add(Me.AH08)
        Me.TabPage2.Controls.Add(Me.AH07)
        Me.TabPage2.Controls.Add(Me.AH01)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(785, 320)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "RT-CNT"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.AH06)
        Me.TabPage3.Controls.Add(Me.AH05)
        Me.TabPage3.Controls.Add(Me.AH04)
        Me.TabPage3.Controls.Add(Me.AH03)
        Me.TabPage3.ForeColor = System.Drawing.Color.Black
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(785, 320)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "ST-CNT"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'AH06
        '
        Me.AH06.BackColor = System.Drawing.Color.Transparent
        Me.AH06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AH06.Controls.Add(Me.Label28)
        Me.AH06.Controls.Add(Me.Label7)
        Me.AH06.Controls.Add(Me.Panel84)
        Me.AH06.Controls.Add(Me.Pannelxx1)
        Me.AH06.Controls.Add(Me.Panel96)
        Me.AH06.Controls.Add(Me.Panel91)
        Me.AH06.Controls.Add(Me.Panel85)
        Me.AH06.Controls.Add(Me.Panel87)
        Me.AH06.Controls.Add(Me.Panel88)
        Me.AH06.Controls.Add(Me.Panel89)
        Me.AH06.Controls.Add(Me.Panel90)
        Me.AH06.Controls.Add(Me.Panel92)
        Me.AH06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AH06.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06.ForeColor = System.Drawing.Color.Black
        Me.AH06.Location = New System.Drawing.Point(435, 160)
        Me.AH06.Name = "AH06"
        Me.AH06.Size = New System.Drawing.Size(344, 145)
        Me.AH06.TabIndex = 208
        Me.AH06.TabStop = False
        Me.AH06.Text = "total"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(100, 15)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(251, 18)
        Me.Label28.TabIndex = 229
        Me.Label28.Text = "Total                      Peak         Average"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(176, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 18)
        Me.Label7.TabIndex = 226
        Me.Label7.Text = "%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.White
        Me.Panel84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel84.Controls.Add(Me.AH06PA)
        Me.Panel84.Location = New System.Drawing.Point(197, 102)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(71, 32)
        Me.Panel84.TabIndex = 151
        '
        'Pannelxx1
        '
        Me.Pannelxx1.BackColor = System.Drawing.Color.White
        Me.Pannelxx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pannelxx1.Controls.Add(Me.AH06PC)
        Me.Pannelxx1.Location = New System.Drawing.Point(197, 69)
        Me.Pannelxx1.Name = "Pannelxx1"
        Me.Pannelxx1.Size = New System.Drawing.Size(71, 32)
        Me.Pannelxx1.TabIndex = 151
        '
        'Panel96
        '
        Me.Panel96.BackColor = System.Drawing.Color.White
        Me.Panel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel96.Controls.Add(Me.AH06AC)
        Me.Panel96.Location = New System.Drawing.Point(269, 69)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(71, 32)
        Me.Panel96.TabIndex = 150
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.White
        Me.Panel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel91.Controls.Add(Me.AH06AAS)
        Me.Panel91.Controls.Add(Me.AH06AAM)
        Me.Panel91.Controls.Add(Me.TextBox89)
        Me.Panel91.Location = New System.Drawing.Point(269, 102)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(71, 32)
        Me.Panel91.TabIndex = 23
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.White
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.ForeColor = System.Drawing.Color.Black
        Me.TextBox89.Location = New System.Drawing.Point(21, 3)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(23, 24)
        Me.TextBox89.TabIndex = 15
        Me.TextBox89.TabStop = False
        Me.TextBox89.Text = ":"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.White
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Controls.Add(Me.AH06TA)
        Me.Panel85.Controls.Add(Me.Label1)
        Me.Panel85.Location = New System.Drawing.Point(28, 102)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(105, 32)
        Me.Panel85.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(-861, 161)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 21)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "abandoned"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.White
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Controls.Add(Me.AH06TC)
        Me.Panel87.Location = New System.Drawing.Point(28, 69)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(105, 32)
        Me.Panel87.TabIndex = 21
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.White
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Controls.Add(Me.AH06TWD)
        Me.Panel88.Controls.Add(Me.TextBox96)
        Me.Panel88.Controls.Add(Me.AH06TWM)
        Me.Panel88.Controls.Add(Me.AH06TWH)
        Me.Panel88.Controls.Add(Me.TextBox100)
        Me.Panel88.Controls.Add(Me.TextBox101)
        Me.Panel88.Controls.Add(Me.AH06TWS)
        Me.Panel88.Location = New System.Drawing.Point(28, 36)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(168, 32)
        Me.Panel88.TabIndex = 23
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.White
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.ForeColor = System.Drawing.Color.Black
        Me.TextBox96.Location = New System.Drawing.Point(60, 3)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(10, 24)
        Me.TextBox96.TabIndex = 21
        Me.TextBox96.TabStop = False
        Me.TextBox96.Text = "."
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100
        '
        Me.TextBox100.BackColor = System.Drawing.Color.White
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.ForeColor = System.Drawing.Color.Black
        Me.TextBox100.Location = New System.Drawing.Point(94, 3)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(10, 24)
        Me.TextBox100.TabIndex = 15
        Me.TextBox100.TabStop = False
        Me.TextBox100.Text = ":"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.Color.White
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.ForeColor = System.Drawing.Color.Black
        Me.TextBox101.Location = New System.Drawing.Point(126, 3)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(10, 24)
        Me.TextBox101.TabIndex = 20
        Me.TextBox101.TabStop = False
        Me.TextBox101.Text = ":"
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.White
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Controls.Add(Me.AH06AA)
        Me.Panel89.Location = New System.Drawing.Point(134, 102)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(40, 32)
        Me.Panel89.TabIndex = 22
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.White
        Me.Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel90.Controls.Add(Me.AH06AWS)
        Me.Panel90.Controls.Add(Me.AH06AWM)
        Me.Panel90.Controls.Add(Me.TextBox106)
        Me.Panel90.Location = New System.Drawing.Point(269, 36)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(71, 32)
        Me.Panel90.TabIndex = 22
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.White
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.ForeColor = System.Drawing.Color.Black
        Me.TextBox106.Location = New System.Drawing.Point(21, 3)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(23, 24)
        Me.TextBox106.TabIndex = 15
        Me.TextBox106.TabStop = False
        Me.TextBox106.Text = ":"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel92
        '
        Me.Panel92.BackColor = System.Drawing.Color.White
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel92.Controls.Add(Me.AH06PWS)
        Me.Panel92.Controls.Add(Me.AH06PWM)
        Me.Panel92.Controls.Add(Me.TextBox109)
        Me.Panel92.Location = New System.Drawing.Point(197, 36)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(71, 32)
        Me.Panel92.TabIndex = 21
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.White
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.ForeColor = System.Drawing.Color.Black
        Me.TextBox109.Location = New System.Drawing.Point(21, 3)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(23, 24)
        Me.TextBox109.TabIndex = 15
        Me.TextBox109.TabStop = False
        Me.TextBox109.Text = ":"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05
        '
        Me.AH05.BackColor = System.Drawing.Color.Transparent
        Me.AH05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AH05.Controls.Add(Me.Label34)
        Me.AH05.Controls.Add(Me.Label36)
        Me.AH05.Controls.Add(Me.Label38)
        Me.AH05.Controls.Add(Me.Label29)
        Me.AH05.Controls.Add(Me.Label9)
        Me.AH05.Controls.Add(Me.Panel109)
        Me.AH05.Controls.Add(Me.Panel110)
        Me.AH05.Controls.Add(Me.Panel111)
        Me.AH05.Controls.Add(Me.Panel112)
        Me.AH05.Controls.Add(Me.Panel113)
        Me.AH05.Controls.Add(Me.Panel114)
        Me.AH05.Controls.Add(Me.Panel115)
        Me.AH05.Controls.Add(Me.Panel116)
        Me.AH05.Controls.Add(Me.Panel117)
        Me.AH05.Controls.Add(Me.Panel118)
        Me.AH05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AH05.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05.ForeColor = System.Drawing.Color.Black
        Me.AH05.Location = New System.Drawing.Point(10, 160)
        Me.AH05.Name = "AH05"
        Me.AH05.Size = New System.Drawing.Size(413, 145)
        Me.AH05.TabIndex = 207
        Me.AH05.TabStop = False
        Me.AH05.Text = "last month"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(362, 40)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 24)
        Me.Label34.TabIndex = 245
        Me.Label34.Text = "Time"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(354, 111)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 18)
        Me.Label36.TabIndex = 244
        Me.Label36.Text = "Aband."
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(360, 73)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 24)
        Me.Label38.TabIndex = 243
        Me.Label38.Text = "Calls"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(96, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(251, 18)
        Me.Label29.TabIndex = 229
        Me.Label29.Text = "Total                      Peak         Average"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(166, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 18)
        Me.Label9.TabIndex = 228
        Me.Label9.Text = "%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel109
        '
        Me.Panel109.BackColor = System.Drawing.Color.White
        Me.Panel109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel109.Controls.Add(Me.AH05PA)
        Me.Panel109.Location = New System.Drawing.Point(197, 102)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(71, 32)
        Me.Panel109.TabIndex = 151
        '
        'Panel110
        '
        Me.Panel110.BackColor = System.Drawing.Color.White
        Me.Panel110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel110.Controls.Add(Me.AH05PC)
        Me.Panel110.Location = New System.Drawing.Point(197, 69)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(71, 32)
        Me.Panel110.TabIndex = 151
        '
        'Panel111
        '
        Me.Panel111.BackColor = System.Drawing.Color.White
        Me.Panel111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel111.Controls.Add(Me.AH05AC)
        Me.Panel111.Location = New System.Drawing.Point(269, 69)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(71, 32)
        Me.Panel111.TabIndex = 150
        '
        'Panel112
        '
        Me.Panel112.BackColor = System.Drawing.Color.White
        Me.Panel112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel112.Controls.Add(Me.AH05AAS)
        Me.Panel112.Controls.Add(Me.AH05AAM)
        Me.Panel112.Controls.Add(Me.TextBox74)
        Me.Panel112.Location = New System.Drawing.Point(269, 102)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(71, 32)
        Me.Panel112.TabIndex = 23
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.White
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.ForeColor = System.Drawing.Color.Black
        Me.TextBox74.Location = New System.Drawing.Point(21, 3)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(23, 24)
        Me.TextBox74.TabIndex = 15
        Me.TextBox74.TabStop = False
        Me.TextBox74.Text = ":"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel113
        '
        Me.Panel113.BackColor = System.Drawing.Color.White
        Me.Panel113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel113.Controls.Add(Me.AH05TA)
        Me.Panel113.Controls.Add(Me.Label37)
        Me.Panel113.Location = New System.Drawing.Point(28, 102)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(95, 32)
        Me.Panel113.TabIndex = 21
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(-861, 161)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 21)
        Me.Label37.TabIndex = 147
        Me.Label37.Text = "abandoned"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel114
        '
        Me.Panel114.BackColor = System.Drawing.Color.White
        Me.Panel114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel114.Controls.Add(Me.AH05TC)
        Me.Panel114.Location = New System.Drawing.Point(28, 69)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(95, 32)
        Me.Panel114.TabIndex = 21
        '
        'Panel115
        '
        Me.Panel115.BackColor = System.Drawing.Color.White
        Me.Panel115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel115.Controls.Add(Me.AH05TWD)
        Me.Panel115.Controls.Add(Me.TextBox78)
        Me.Panel115.Controls.Add(Me.AH05TWM)
        Me.Panel115.Controls.Add(Me.AH05TWH)
        Me.Panel115.Controls.Add(Me.TextBox81)
        Me.Panel115.Controls.Add(Me.TextBox69)
        Me.Panel115.Controls.Add(Me.AH05TWS)
        Me.Panel115.Location = New System.Drawing.Point(28, 36)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(168, 32)
        Me.Panel115.TabIndex = 23
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.White
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.ForeColor = System.Drawing.Color.Black
        Me.TextBox78.Location = New System.Drawing.Point(60, 3)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(10, 24)
        Me.TextBox78.TabIndex = 21
        Me.TextBox78.TabStop = False
        Me.TextBox78.Text = "."
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.White
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.ForeColor = System.Drawing.Color.Black
        Me.TextBox81.Location = New System.Drawing.Point(94, 3)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(10, 24)
        Me.TextBox81.TabIndex = 15
        Me.TextBox81.TabStop = False
        Me.TextBox81.Text = ":"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.White
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.ForeColor = System.Drawing.Color.Black
        Me.TextBox69.Location = New System.Drawing.Point(126, 3)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(10, 24)
        Me.TextBox69.TabIndex = 20
        Me.TextBox69.TabStop = False
        Me.TextBox69.Text = ":"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel116
        '
        Me.Panel116.BackColor = System.Drawing.Color.White
        Me.Panel116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel116.Controls.Add(Me.AH05AA)
        Me.Panel116.Location = New System.Drawing.Point(124, 102)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(40, 32)
        Me.Panel116.TabIndex = 22
        '
        'Panel117
        '
        Me.Panel117.BackColor = System.Drawing.Color.White
        Me.Panel117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel117.Controls.Add(Me.AH05AWS)
        Me.Panel117.Controls.Add(Me.AH05AWM)
        Me.Panel117.Controls.Add(Me.TextBox87)
        Me.Panel117.Location = New System.Drawing.Point(269, 36)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(71, 32)
        Me.Panel117.TabIndex = 22
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.White
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.ForeColor = System.Drawing.Color.Black
        Me.TextBox87.Location = New System.Drawing.Point(21, 3)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(23, 24)
        Me.TextBox87.TabIndex = 15
        Me.TextBox87.TabStop = False
        Me.TextBox87.Text = ":"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel118
        '
        Me.Panel118.BackColor = System.Drawing.Color.White
        Me.Panel118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel118.Controls.Add(Me.AH05PWS)
        Me.Panel118.Controls.Add(Me.AH05PWM)
        Me.Panel118.Controls.Add(Me.TextBox90)
        Me.Panel118.Location = New System.Drawing.Point(197, 36)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(71, 32)
        Me.Panel118.TabIndex = 21
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.White
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.ForeColor = System.Drawing.Color.Black
        Me.TextBox90.Location = New System.Drawing.Point(21, 3)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(23, 24)
        Me.TextBox90.TabIndex = 15
        Me.TextBox90.TabStop = False
        Me.TextBox90.Text = ":"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04
        '
        Me.AH04.BackColor = System.Drawing.Color.Transparent
        Me.AH04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AH04.Controls.Add(Me.Label27)
        Me.AH04.Controls.Add(Me.Label8)
        Me.AH04.Controls.Add(Me.Panel82)
        Me.AH04.Controls.Add(Me.Panel83)
        Me.AH04.Controls.Add(Me.Panel101)
        Me.AH04.Controls.Add(Me.Panel102)
        Me.AH04.Controls.Add(Me.Panel103)
        Me.AH04.Controls.Add(Me.Panel104)
        Me.AH04.Controls.Add(Me.Panel105)
        Me.AH04.Controls.Add(Me.Panel106)
        Me.AH04.Controls.Add(Me.Panel107)
        Me.AH04.Controls.Add(Me.Panel108)
        Me.AH04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AH04.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04.ForeColor = System.Drawing.Color.Black
        Me.AH04.Location = New System.Drawing.Point(435, 9)
        Me.AH04.Name = "AH04"
        Me.AH04.Size = New System.Drawing.Size(344, 145)
        Me.AH04.TabIndex = 206
        Me.AH04.TabStop = False
        Me.AH04.Text = "last day"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(100, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(251, 18)
        Me.Label27.TabIndex = 229
        Me.Label27.Text = "Total                      Peak         Average"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(166, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 18)
        Me.Label8.TabIndex = 227
        Me.Label8.Text = "%"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.White
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel82.Controls.Add(Me.AH04PA)
        Me.Panel82.Location = New System.Drawing.Point(197, 102)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(71, 32)
        Me.Panel82.TabIndex = 151
        '
        'AH04PA
        '
        Me.AH04PA.BackColor = System.Drawing.Color.White
        Me.AH04PA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04PA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04PA.ForeColor = System.Drawing.Color.Black
        Me.AH04PA.Location = New System.Drawing.Point(3, 3)
        Me.AH04PA.Name = "AH04PA"
        Me.AH04PA.ReadOnly = True
        Me.AH04PA.Size = New System.Drawing.Size(63, 24)
        Me.AH04PA.TabIndex = 14
        Me.AH04PA.TabStop = False
        Me.AH04PA.Text = "000"
        Me.AH04PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.White
        Me.Panel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel83.Controls.Add(Me.AH04PC)
        Me.Panel83.Location = New System.Drawing.Point(197, 69)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(71, 32)
        Me.Panel83.TabIndex = 151
        '
        'Panel101
        '
        Me.Panel101.BackColor = System.Drawing.Color.White
        Me.Panel101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel101.Controls.Add(Me.AH04AC)
        Me.Panel101.Location = New System.Drawing.Point(269, 69)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(71, 32)
        Me.Panel101.TabIndex = 150
        '
        'Panel102
        '
        Me.Panel102.BackColor = System.Drawing.Color.White
        Me.Panel102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel102.Controls.Add(Me.AH04AAS)
        Me.Panel102.Controls.Add(Me.AH04AAM)
        Me.Panel102.Controls.Add(Me.TextBox40)
        Me.Panel102.Location = New System.Drawing.Point(269, 102)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(71, 32)
        Me.Panel102.TabIndex = 23
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.White
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.ForeColor = System.Drawing.Color.Black
        Me.TextBox40.Location = New System.Drawing.Point(21, 3)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(23, 24)
        Me.TextBox40.TabIndex = 15
        Me.TextBox40.TabStop = False
        Me.TextBox40.Text = ":"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel103
        '
        Me.Panel103.BackColor = System.Drawing.Color.White
        Me.Panel103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel103.Controls.Add(Me.AH04TA)
        Me.Panel103.Controls.Add(Me.Label78)
        Me.Panel103.Location = New System.Drawing.Point(28, 102)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(95, 32)
        Me.Panel103.TabIndex = 21
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(-861, 161)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(80, 21)
        Me.Label78.TabIndex = 147
        Me.Label78.Text = "abandoned"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel104
        '
        Me.Panel104.BackColor = System.Drawing.Color.White
        Me.Panel104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel104.Controls.Add(Me.AH04TC)
        Me.Panel104.Location = New System.Drawing.Point(28, 69)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(95, 32)
        Me.Panel104.TabIndex = 21
        '
        'Panel105
        '
        Me.Panel105.BackColor = System.Drawing.Color.White
        Me.Panel105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel105.Controls.Add(Me.AH04TWD)
        Me.Panel105.Controls.Add(Me.TextBox46)
        Me.Panel105.Controls.Add(Me.AH04TWM)
        Me.Panel105.Controls.Add(Me.AH04TWH)
        Me.Panel105.Controls.Add(Me.TextBox54)
        Me.Panel105.Controls.Add(Me.TextBox55)
        Me.Panel105.Controls.Add(Me.AH04TWS)
        Me.Panel105.Location = New System.Drawing.Point(28, 36)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(168, 32)
        Me.Panel105.TabIndex = 23
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.White
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.ForeColor = System.Drawing.Color.Black
        Me.TextBox46.Location = New System.Drawing.Point(60, 3)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(10, 24)
        Me.TextBox46.TabIndex = 21
        Me.TextBox46.TabStop = False
        Me.TextBox46.Text = "."
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.White
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.ForeColor = System.Drawing.Color.Black
        Me.TextBox54.Location = New System.Drawing.Point(94, 3)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(10, 24)
        Me.TextBox54.TabIndex = 15
        Me.TextBox54.TabStop = False
        Me.TextBox54.Text = ":"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.White
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.ForeColor = System.Drawing.Color.Black
        Me.TextBox55.Location = New System.Drawing.Point(126, 3)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(10, 24)
        Me.TextBox55.TabIndex = 20
        Me.TextBox55.TabStop = False
        Me.TextBox55.Text = ":"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel106
        '
        Me.Panel106.BackColor = System.Drawing.Color.White
        Me.Panel106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel106.Controls.Add(Me.AH04AA)
        Me.Panel106.Location = New System.Drawing.Point(124, 102)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(40, 32)
        Me.Panel106.TabIndex = 22
        '
        'Panel107
        '
        Me.Panel107.BackColor = System.Drawing.Color.White
        Me.Panel107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel107.Controls.Add(Me.AH04AWS)
        Me.Panel107.Controls.Add(Me.AH04AWM)
        Me.Panel107.Controls.Add(Me.TextBox60)
        Me.Panel107.Location = New System.Drawing.Point(269, 36)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(71, 32)
        Me.Panel107.TabIndex = 22
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.White
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.ForeColor = System.Drawing.Color.Black
        Me.TextBox60.Location = New System.Drawing.Point(21, 3)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(23, 24)
        Me.TextBox60.TabIndex = 15
        Me.TextBox60.TabStop = False
        Me.TextBox60.Text = ":"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel108
        '
        Me.Panel108.BackColor = System.Drawing.Color.White
        Me.Panel108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel108.Controls.Add(Me.AH04PWS)
        Me.Panel108.Controls.Add(Me.AH04PWM)
        Me.Panel108.Controls.Add(Me.TextBox63)
        Me.Panel108.Location = New System.Drawing.Point(197, 36)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(71, 32)
        Me.Panel108.TabIndex = 21
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.White
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.ForeColor = System.Drawing.Color.Black
        Me.TextBox63.Location = New System.Drawing.Point(21, 3)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(23, 24)
        Me.TextBox63.TabIndex = 15
        Me.TextBox63.TabStop = False
        Me.TextBox63.Text = ":"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03
        '
        Me.AH03.BackColor = System.Drawing.Color.Transparent
        Me.AH03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AH03.Controls.Add(Me.Label31)
        Me.AH03.Controls.Add(Me.Label32)
        Me.AH03.Controls.Add(Me.Label33)
        Me.AH03.Controls.Add(Me.Label30)
        Me.AH03.Controls.Add(Me.Label2)
        Me.AH03.Controls.Add(Me.Panel4)
        Me.AH03.Controls.Add(Me.Panel5)
        Me.AH03.Controls.Add(Me.Panel76)
        Me.AH03.Controls.Add(Me.Panel77)
        Me.AH03.Controls.Add(Me.Panel78)
        Me.AH03.Controls.Add(Me.Panel79)
        Me.AH03.Controls.Add(Me.Panel80)
        Me.AH03.Controls.Add(Me.Panel81)
        Me.AH03.Controls.Add(Me.Panel86)
        Me.AH03.Controls.Add(Me.Panel93)
        Me.AH03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AH03.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03.ForeColor = System.Drawing.Color.Black
        Me.AH03.Location = New System.Drawing.Point(10, 9)
        Me.AH03.Name = "AH03"
        Me.AH03.Size = New System.Drawing.Size(413, 145)
        Me.AH03.TabIndex = 205
        Me.AH03.TabStop = False
        Me.AH03.Text = "last hour"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(362, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 24)
        Me.Label31.TabIndex = 245
        Me.Label31.Text = "Time"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(354, 111)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 18)
        Me.Label32.TabIndex = 244
        Me.Label32.Text = "Aband."
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(360, 73)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 24)
        Me.Label33.TabIndex = 243
        Me.Label33.Text = "Calls"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(96, 15)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(251, 18)
        Me.Label30.TabIndex = 229
        Me.Label30.Text = "Total                      Peak         Average"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(165, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 18)
        Me.Label2.TabIndex = 225
        Me.Label2.Text = "%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.AH03PA)
        Me.Panel4.Location = New System.Drawing.Point(197, 102)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(71, 32)
        Me.Panel4.TabIndex = 151
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.AH03PC)
        Me.Panel5.Location = New System.Drawing.Point(197, 69)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(71, 32)
        Me.Panel5.TabIndex = 151
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.White
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Controls.Add(Me.AH03AC)
        Me.Panel76.Location = New System.Drawing.Point(269, 69)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(71, 32)
        Me.Panel76.TabIndex = 150
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.White
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Controls.Add(Me.AH03AAS)
        Me.Panel77.Controls.Add(Me.AH03AAM)
        Me.Panel77.Controls.Add(Me.TextBox70)
        Me.Panel77.Location = New System.Drawing.Point(269, 102)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(71, 32)
        Me.Panel77.TabIndex = 23
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.White
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.ForeColor = System.Drawing.Color.Black
        Me.TextBox70.Location = New System.Drawing.Point(21, 3)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(23, 24)
        Me.TextBox70.TabIndex = 15
        Me.TextBox70.TabStop = False
        Me.TextBox70.Text = ":"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.White
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel78.Controls.Add(Me.AH03TA)
        Me.Panel78.Controls.Add(Me.Label5)
    End Sub

End Class
