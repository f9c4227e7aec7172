Partial Class DashBoard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.AH08.Controls.Add(Me.Panel36)
        Me.AH08.Controls.Add(Me.Panel37)
        Me.AH08.Controls.Add(Me.Panel38)
        Me.AH08.Controls.Add(Me.Panel39)
        Me.AH08.Controls.Add(Me.Panel40)
        Me.AH08.Controls.Add(Me.Panel3)
        Me.AH08.Controls.Add(Me.Panel6)
        Me.AH08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AH08.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08.ForeColor = System.Drawing.Color.Black
        Me.AH08.Location = New System.Drawing.Point(10, 160)
        Me.AH08.Name = "AH08"
        Me.AH08.Size = New System.Drawing.Size(413, 145)
        Me.AH08.TabIndex = 207
        Me.AH08.TabStop = False
        Me.AH08.Text = "actual month"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(96, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(251, 18)
        Me.Label21.TabIndex = 246
        Me.Label21.Text = "Total                      Peak         Average"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(362, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 24)
        Me.Label23.TabIndex = 245
        Me.Label23.Text = "Time"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(354, 111)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 18)
        Me.Label25.TabIndex = 244
        Me.Label25.Text = "Aband."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(360, 73)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 24)
        Me.Label26.TabIndex = 243
        Me.Label26.Text = "Calls"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(165, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 18)
        Me.Label18.TabIndex = 225
        Me.Label18.Text = "%"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.White
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.AH08PA)
        Me.Panel33.Location = New System.Drawing.Point(197, 102)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(71, 32)
        Me.Panel33.TabIndex = 151
        '
        'AH08PA
        '
        Me.AH08PA.BackColor = System.Drawing.Color.White
        Me.AH08PA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08PA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08PA.ForeColor = System.Drawing.Color.Black
        Me.AH08PA.Location = New System.Drawing.Point(3, 3)
        Me.AH08PA.Name = "AH08PA"
        Me.AH08PA.ReadOnly = True
        Me.AH08PA.Size = New System.Drawing.Size(63, 24)
        Me.AH08PA.TabIndex = 14
        Me.AH08PA.TabStop = False
        Me.AH08PA.Text = "000"
        Me.AH08PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.White
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.AH08PC)
        Me.Panel34.Location = New System.Drawing.Point(197, 69)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(71, 32)
        Me.Panel34.TabIndex = 151
        '
        'AH08PC
        '
        Me.AH08PC.BackColor = System.Drawing.Color.White
        Me.AH08PC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08PC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08PC.ForeColor = System.Drawing.Color.Black
        Me.AH08PC.Location = New System.Drawing.Point(3, 3)
        Me.AH08PC.Name = "AH08PC"
        Me.AH08PC.ReadOnly = True
        Me.AH08PC.Size = New System.Drawing.Size(63, 24)
        Me.AH08PC.TabIndex = 14
        Me.AH08PC.TabStop = False
        Me.AH08PC.Text = "000"
        Me.AH08PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.White
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.AH08AC)
        Me.Panel35.Location = New System.Drawing.Point(269, 69)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(71, 32)
        Me.Panel35.TabIndex = 150
        '
        'AH08AC
        '
        Me.AH08AC.BackColor = System.Drawing.Color.White
        Me.AH08AC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08AC.ForeColor = System.Drawing.Color.Black
        Me.AH08AC.Location = New System.Drawing.Point(3, 3)
        Me.AH08AC.Name = "AH08AC"
        Me.AH08AC.ReadOnly = True
        Me.AH08AC.Size = New System.Drawing.Size(63, 24)
        Me.AH08AC.TabIndex = 14
        Me.AH08AC.TabStop = False
        Me.AH08AC.Text = "000"
        Me.AH08AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.White
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.AH08AAS)
        Me.Panel36.Controls.Add(Me.AH08AAM)
        Me.Panel36.Controls.Add(Me.TextBox25)
        Me.Panel36.Location = New System.Drawing.Point(269, 102)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(71, 32)
        Me.Panel36.TabIndex = 23
        '
        'AH08AAS
        '
        Me.AH08AAS.BackColor = System.Drawing.Color.White
        Me.AH08AAS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08AAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08AAS.ForeColor = System.Drawing.Color.Black
        Me.AH08AAS.Location = New System.Drawing.Point(36, 3)
        Me.AH08AAS.Name = "AH08AAS"
        Me.AH08AAS.ReadOnly = True
        Me.AH08AAS.Size = New System.Drawing.Size(30, 24)
        Me.AH08AAS.TabIndex = 16
        Me.AH08AAS.TabStop = False
        Me.AH08AAS.Text = "00"
        Me.AH08AAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH08AAM
        '
        Me.AH08AAM.BackColor = System.Drawing.Color.White
        Me.AH08AAM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08AAM.ForeColor = System.Drawing.Color.Black
        Me.AH08AAM.Location = New System.Drawing.Point(3, 3)
        Me.AH08AAM.Name = "AH08AAM"
        Me.AH08AAM.ReadOnly = True
        Me.AH08AAM.Size = New System.Drawing.Size(26, 24)
        Me.AH08AAM.TabIndex = 14
        Me.AH08AAM.TabStop = False
        Me.AH08AAM.Text = "00"
        Me.AH08AAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.ForeColor = System.Drawing.Color.Black
        Me.TextBox25.Location = New System.Drawing.Point(21, 3)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(23, 24)
        Me.TextBox25.TabIndex = 15
        Me.TextBox25.TabStop = False
        Me.TextBox25.Text = ":"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.White
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.AH08TA)
        Me.Panel37.Controls.Add(Me.Label6)
        Me.Panel37.Location = New System.Drawing.Point(28, 102)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(95, 32)
        Me.Panel37.TabIndex = 21
        '
        'AH08TA
        '
        Me.AH08TA.BackColor = System.Drawing.Color.White
        Me.AH08TA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08TA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08TA.ForeColor = System.Drawing.Color.Black
        Me.AH08TA.Location = New System.Drawing.Point(3, 3)
        Me.AH08TA.Name = "AH08TA"
        Me.AH08TA.ReadOnly = True
        Me.AH08TA.Size = New System.Drawing.Size(87, 24)
        Me.AH08TA.TabIndex = 14
        Me.AH08TA.TabStop = False
        Me.AH08TA.Text = "00000"
        Me.AH08TA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(-861, 161)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 21)
        Me.Label6.TabIndex = 147
        Me.Label6.Text = "abandoned"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.White
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.AH08TC)
        Me.Panel38.Location = New System.Drawing.Point(28, 69)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(95, 32)
        Me.Panel38.TabIndex = 21
        '
        'AH08TC
        '
        Me.AH08TC.BackColor = System.Drawing.Color.White
        Me.AH08TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08TC.ForeColor = System.Drawing.Color.Black
        Me.AH08TC.Location = New System.Drawing.Point(3, 3)
        Me.AH08TC.Name = "AH08TC"
        Me.AH08TC.ReadOnly = True
        Me.AH08TC.Size = New System.Drawing.Size(87, 24)
        Me.AH08TC.TabIndex = 14
        Me.AH08TC.TabStop = False
        Me.AH08TC.Text = "000000"
        Me.AH08TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.White
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.AH08TWD)
        Me.Panel39.Controls.Add(Me.TextBox29)
        Me.Panel39.Controls.Add(Me.AH08TWM)
        Me.Panel39.Controls.Add(Me.AH08TWH)
        Me.Panel39.Controls.Add(Me.TextBox30)
        Me.Panel39.Controls.Add(Me.TextBox31)
        Me.Panel39.Controls.Add(Me.AH08TWS)
        Me.Panel39.Location = New System.Drawing.Point(28, 36)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(168, 32)
        Me.Panel39.TabIndex = 23
        '
        'AH08TWD
        '
        Me.AH08TWD.BackColor = System.Drawing.Color.White
        Me.AH08TWD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08TWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08TWD.ForeColor = System.Drawing.Color.Black
        Me.AH08TWD.Location = New System.Drawing.Point(3, 3)
        Me.AH08TWD.Name = "AH08TWD"
        Me.AH08TWD.ReadOnly = True
        Me.AH08TWD.Size = New System.Drawing.Size(59, 24)
        Me.AH08TWD.TabIndex = 22
        Me.AH08TWD.TabStop = False
        Me.AH08TWD.Text = "0000"
        Me.AH08TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.ForeColor = System.Drawing.Color.Black
        Me.TextBox29.Location = New System.Drawing.Point(60, 3)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(10, 24)
        Me.TextBox29.TabIndex = 21
        Me.TextBox29.TabStop = False
        Me.TextBox29.Text = "."
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH08TWM
        '
        Me.AH08TWM.BackColor = System.Drawing.Color.White
        Me.AH08TWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08TWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08TWM.ForeColor = System.Drawing.Color.Black
        Me.AH08TWM.Location = New System.Drawing.Point(102, 3)
        Me.AH08TWM.Name = "AH08TWM"
        Me.AH08TWM.ReadOnly = True
        Me.AH08TWM.Size = New System.Drawing.Size(26, 24)
        Me.AH08TWM.TabIndex = 18
        Me.AH08TWM.TabStop = False
        Me.AH08TWM.Text = "00"
        Me.AH08TWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH08TWH
        '
        Me.AH08TWH.BackColor = System.Drawing.Color.White
        Me.AH08TWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08TWH.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08TWH.ForeColor = System.Drawing.Color.Black
        Me.AH08TWH.Location = New System.Drawing.Point(70, 3)
        Me.AH08TWH.Name = "AH08TWH"
        Me.AH08TWH.ReadOnly = True
        Me.AH08TWH.Size = New System.Drawing.Size(26, 24)
        Me.AH08TWH.TabIndex = 14
        Me.AH08TWH.TabStop = False
        Me.AH08TWH.Text = "00"
        Me.AH08TWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.ForeColor = System.Drawing.Color.Black
        Me.TextBox30.Location = New System.Drawing.Point(94, 3)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(10, 24)
        Me.TextBox30.TabIndex = 15
        Me.TextBox30.TabStop = False
        Me.TextBox30.Text = ":"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.ForeColor = System.Drawing.Color.Black
        Me.TextBox31.Location = New System.Drawing.Point(126, 3)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(10, 24)
        Me.TextBox31.TabIndex = 20
        Me.TextBox31.TabStop = False
        Me.TextBox31.Text = ":"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH08TWS
        '
        Me.AH08TWS.BackColor = System.Drawing.Color.White
        Me.AH08TWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08TWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08TWS.ForeColor = System.Drawing.Color.Black
        Me.AH08TWS.Location = New System.Drawing.Point(133, 3)
        Me.AH08TWS.Name = "AH08TWS"
        Me.AH08TWS.ReadOnly = True
        Me.AH08TWS.Size = New System.Drawing.Size(30, 24)
        Me.AH08TWS.TabIndex = 16
        Me.AH08TWS.TabStop = False
        Me.AH08TWS.Text = "00"
        Me.AH08TWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.White
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.AH08AA)
        Me.Panel40.Location = New System.Drawing.Point(124, 102)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(40, 32)
        Me.Panel40.TabIndex = 22
        '
        'AH08AA
        '
        Me.AH08AA.BackColor = System.Drawing.Color.White
        Me.AH08AA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08AA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08AA.ForeColor = System.Drawing.Color.Black
        Me.AH08AA.Location = New System.Drawing.Point(3, 3)
        Me.AH08AA.Name = "AH08AA"
        Me.AH08AA.ReadOnly = True
        Me.AH08AA.Size = New System.Drawing.Size(32, 24)
        Me.AH08AA.TabIndex = 14
        Me.AH08AA.TabStop = False
        Me.AH08AA.Text = "00"
        Me.AH08AA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.AH08AWS)
        Me.Panel3.Controls.Add(Me.AH08AWM)
        Me.Panel3.Controls.Add(Me.TextBox34)
        Me.Panel3.Location = New System.Drawing.Point(269, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(71, 32)
        Me.Panel3.TabIndex = 22
        '
        'AH08AWS
        '
        Me.AH08AWS.BackColor = System.Drawing.Color.White
        Me.AH08AWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08AWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08AWS.ForeColor = System.Drawing.Color.Black
        Me.AH08AWS.Location = New System.Drawing.Point(36, 3)
        Me.AH08AWS.Name = "AH08AWS"
        Me.AH08AWS.ReadOnly = True
        Me.AH08AWS.Size = New System.Drawing.Size(30, 24)
        Me.AH08AWS.TabIndex = 16
        Me.AH08AWS.TabStop = False
        Me.AH08AWS.Text = "00"
        Me.AH08AWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH08AWM
        '
        Me.AH08AWM.BackColor = System.Drawing.Color.White
        Me.AH08AWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08AWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08AWM.ForeColor = System.Drawing.Color.Black
        Me.AH08AWM.Location = New System.Drawing.Point(3, 3)
        Me.AH08AWM.Name = "AH08AWM"
        Me.AH08AWM.ReadOnly = True
        Me.AH08AWM.Size = New System.Drawing.Size(26, 24)
        Me.AH08AWM.TabIndex = 14
        Me.AH08AWM.TabStop = False
        Me.AH08AWM.Text = "00"
        Me.AH08AWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.ForeColor = System.Drawing.Color.Black
        Me.TextBox34.Location = New System.Drawing.Point(21, 3)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(23, 24)
        Me.TextBox34.TabIndex = 15
        Me.TextBox34.TabStop = False
        Me.TextBox34.Text = ":"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.AH08PWS)
        Me.Panel6.Controls.Add(Me.AH08PWM)
        Me.Panel6.Controls.Add(Me.TextBox36)
        Me.Panel6.Location = New System.Drawing.Point(197, 36)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(71, 32)
        Me.Panel6.TabIndex = 21
        '
        'AH08PWS
        '
        Me.AH08PWS.BackColor = System.Drawing.Color.White
        Me.AH08PWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08PWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08PWS.ForeColor = System.Drawing.Color.Black
        Me.AH08PWS.Location = New System.Drawing.Point(36, 3)
        Me.AH08PWS.Name = "AH08PWS"
        Me.AH08PWS.ReadOnly = True
        Me.AH08PWS.Size = New System.Drawing.Size(30, 24)
        Me.AH08PWS.TabIndex = 16
        Me.AH08PWS.TabStop = False
        Me.AH08PWS.Text = "00"
        Me.AH08PWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH08PWM
        '
        Me.AH08PWM.BackColor = System.Drawing.Color.White
        Me.AH08PWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH08PWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH08PWM.ForeColor = System.Drawing.Color.Black
        Me.AH08PWM.Location = New System.Drawing.Point(3, 3)
        Me.AH08PWM.Name = "AH08PWM"
        Me.AH08PWM.ReadOnly = True
        Me.AH08PWM.Size = New System.Drawing.Size(26, 24)
        Me.AH08PWM.TabIndex = 14
        Me.AH08PWM.TabStop = False
        Me.AH08PWM.Text = "00"
        Me.AH08PWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.White
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.ForeColor = System.Drawing.Color.Black
        Me.TextBox36.Location = New System.Drawing.Point(21, 3)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(23, 24)
        Me.TextBox36.TabIndex = 15
        Me.TextBox36.TabStop = False
        Me.TextBox36.Text = ":"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH02
        '
        Me.AH02.BackColor = System.Drawing.Color.Transparent
        Me.AH02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AH02.Controls.Add(Me.Server_ResetButt2)
        Me.AH02.Controls.Add(Me.Label20)
        Me.AH02.Controls.Add(Me.Label24)
        Me.AH02.Controls.Add(Me.Panel8)
        Me.AH02.Controls.Add(Me.Panel9)
        Me.AH02.Controls.Add(Me.Panel11)
        Me.AH02.Controls.Add(Me.Panel12)
        Me.AH02.Controls.Add(Me.Panel13)
        Me.AH02.Controls.Add(Me.Panel14)
        Me.AH02.Controls.Add(Me.Panel15)
        Me.AH02.Controls.Add(Me.Panel23)
        Me.AH02.Controls.Add(Me.Panel24)
        Me.AH02.Controls.Add(Me.Panel25)
        Me.AH02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AH02.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02.ForeColor = System.Drawing.Color.Black
        Me.AH02.Location = New System.Drawing.Point(435, 160)
        Me.AH02.Name = "AH02"
        Me.AH02.Size = New System.Drawing.Size(344, 145)
        Me.AH02.TabIndex = 208
        Me.AH02.TabStop = False
        Me.AH02.Text = "from reset"
        '
        'Server_ResetButt2
        '
        Me.Server_ResetButt2.BackColor = System.Drawing.Color.DimGray
        Me.Server_ResetButt2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Server_ResetButt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Server_ResetButt2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!)
        Me.Server_ResetButt2.ForeColor = System.Drawing.Color.White
        Me.Server_ResetButt2.Location = New System.Drawing.Point(135, 73)
        Me.Server_ResetButt2.Name = "Server_ResetButt2"
        Me.Server_ResetButt2.Size = New System.Drawing.Size(60, 24)
        Me.Server_ResetButt2.TabIndex = 229
        Me.Server_ResetButt2.Text = "Reset"
        Me.Server_ResetButt2.UseVisualStyleBackColor = False
        Me.Server_ResetButt2.Visible = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(100, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(251, 18)
        Me.Label20.TabIndex = 228
        Me.Label20.Text = "Total                      Peak         Average"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(176, 112)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 18)
        Me.Label24.TabIndex = 224
        Me.Label24.Text = "%"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.AH02PA)
        Me.Panel8.Location = New System.Drawing.Point(197, 102)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(71, 32)
        Me.Panel8.TabIndex = 151
        '
        'AH02PA
        '
        Me.AH02PA.BackColor = System.Drawing.Color.White
        Me.AH02PA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02PA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02PA.ForeColor = System.Drawing.Color.Black
        Me.AH02PA.Location = New System.Drawing.Point(3, 3)
        Me.AH02PA.Name = "AH02PA"
        Me.AH02PA.ReadOnly = True
        Me.AH02PA.Size = New System.Drawing.Size(63, 24)
        Me.AH02PA.TabIndex = 14
        Me.AH02PA.TabStop = False
        Me.AH02PA.Text = "000"
        Me.AH02PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.AH02PC)
        Me.Panel9.Location = New System.Drawing.Point(197, 69)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(71, 32)
        Me.Panel9.TabIndex = 151
        '
        'AH02PC
        '
        Me.AH02PC.BackColor = System.Drawing.Color.White
        Me.AH02PC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02PC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02PC.ForeColor = System.Drawing.Color.Black
        Me.AH02PC.Location = New System.Drawing.Point(3, 3)
        Me.AH02PC.Name = "AH02PC"
        Me.AH02PC.ReadOnly = True
        Me.AH02PC.Size = New System.Drawing.Size(63, 24)
        Me.AH02PC.TabIndex = 14
        Me.AH02PC.TabStop = False
        Me.AH02PC.Text = "000"
        Me.AH02PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.AH02AC)
        Me.Panel11.Location = New System.Drawing.Point(269, 69)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(71, 32)
        Me.Panel11.TabIndex = 150
        '
        'AH02AC
        '
        Me.AH02AC.BackColor = System.Drawing.Color.White
        Me.AH02AC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02AC.ForeColor = System.Drawing.Color.Black
        Me.AH02AC.Location = New System.Drawing.Point(3, 3)
        Me.AH02AC.Name = "AH02AC"
        Me.AH02AC.ReadOnly = True
        Me.AH02AC.Size = New System.Drawing.Size(63, 24)
        Me.AH02AC.TabIndex = 14
        Me.AH02AC.TabStop = False
        Me.AH02AC.Text = "000"
        Me.AH02AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.AH02AAS)
        Me.Panel12.Controls.Add(Me.AH02AAM)
        Me.Panel12.Controls.Add(Me.TextBox37)
        Me.Panel12.Location = New System.Drawing.Point(269, 102)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(71, 32)
        Me.Panel12.TabIndex = 23
        '
        'AH02AAS
        '
        Me.AH02AAS.BackColor = System.Drawing.Color.White
        Me.AH02AAS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02AAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02AAS.ForeColor = System.Drawing.Color.Black
        Me.AH02AAS.Location = New System.Drawing.Point(36, 3)
        Me.AH02AAS.Name = "AH02AAS"
        Me.AH02AAS.ReadOnly = True
        Me.AH02AAS.Size = New System.Drawing.Size(30, 24)
        Me.AH02AAS.TabIndex = 16
        Me.AH02AAS.TabStop = False
        Me.AH02AAS.Text = "00"
        Me.AH02AAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH02AAM
        '
        Me.AH02AAM.BackColor = System.Drawing.Color.White
        Me.AH02AAM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02AAM.ForeColor = System.Drawing.Color.Black
        Me.AH02AAM.Location = New System.Drawing.Point(3, 3)
        Me.AH02AAM.Name = "AH02AAM"
        Me.AH02AAM.ReadOnly = True
        Me.AH02AAM.Size = New System.Drawing.Size(26, 24)
        Me.AH02AAM.TabIndex = 14
        Me.AH02AAM.TabStop = False
        Me.AH02AAM.Text = "00"
        Me.AH02AAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.ForeColor = System.Drawing.Color.Black
        Me.TextBox37.Location = New System.Drawing.Point(21, 3)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(23, 24)
        Me.TextBox37.TabIndex = 15
        Me.TextBox37.TabStop = False
        Me.TextBox37.Text = ":"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.AH02TA)
        Me.Panel13.Controls.Add(Me.Label4)
        Me.Panel13.Location = New System.Drawing.Point(28, 102)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(105, 32)
        Me.Panel13.TabIndex = 21
        '
        'AH02TA
        '
        Me.AH02TA.BackColor = System.Drawing.Color.White
        Me.AH02TA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02TA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02TA.ForeColor = System.Drawing.Color.Black
        Me.AH02TA.Location = New System.Drawing.Point(3, 3)
        Me.AH02TA.Name = "AH02TA"
        Me.AH02TA.ReadOnly = True
        Me.AH02TA.Size = New System.Drawing.Size(97, 24)
        Me.AH02TA.TabIndex = 14
        Me.AH02TA.TabStop = False
        Me.AH02TA.Text = "000000"
        Me.AH02TA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(-861, 161)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 21)
        Me.Label4.TabIndex = 147
        Me.Label4.Text = "abandoned"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.AH02TC)
        Me.Panel14.Location = New System.Drawing.Point(28, 69)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(105, 32)
        Me.Panel14.TabIndex = 21
        '
        'AH02TC
        '
        Me.AH02TC.BackColor = System.Drawing.Color.White
        Me.AH02TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02TC.ForeColor = System.Drawing.Color.Black
        Me.AH02TC.Location = New System.Drawing.Point(3, 3)
        Me.AH02TC.Name = "AH02TC"
        Me.AH02TC.ReadOnly = True
        Me.AH02TC.Size = New System.Drawing.Size(97, 24)
        Me.AH02TC.TabIndex = 14
        Me.AH02TC.TabStop = False
        Me.AH02TC.Text = "0000000"
        Me.AH02TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.AH02TWD)
        Me.Panel15.Controls.Add(Me.TextBox44)
        Me.Panel15.Controls.Add(Me.AH02TWM)
        Me.Panel15.Controls.Add(Me.AH02TWH)
        Me.Panel15.Controls.Add(Me.TextBox45)
        Me.Panel15.Controls.Add(Me.TextBox48)
        Me.Panel15.Controls.Add(Me.AH02TWS)
        Me.Panel15.Location = New System.Drawing.Point(28, 36)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(168, 32)
        Me.Panel15.TabIndex = 23
        '
        'AH02TWD
        '
        Me.AH02TWD.BackColor = System.Drawing.Color.White
        Me.AH02TWD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02TWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02TWD.ForeColor = System.Drawing.Color.Black
        Me.AH02TWD.Location = New System.Drawing.Point(3, 3)
        Me.AH02TWD.Name = "AH02TWD"
        Me.AH02TWD.ReadOnly = True
        Me.AH02TWD.Size = New System.Drawing.Size(59, 24)
        Me.AH02TWD.TabIndex = 22
        Me.AH02TWD.TabStop = False
        Me.AH02TWD.Text = "0000"
        Me.AH02TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.White
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.ForeColor = System.Drawing.Color.Black
        Me.TextBox44.Location = New System.Drawing.Point(60, 3)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(10, 24)
        Me.TextBox44.TabIndex = 21
        Me.TextBox44.TabStop = False
        Me.TextBox44.Text = "."
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH02TWM
        '
        Me.AH02TWM.BackColor = System.Drawing.Color.White
        Me.AH02TWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02TWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02TWM.ForeColor = System.Drawing.Color.Black
        Me.AH02TWM.Location = New System.Drawing.Point(102, 3)
        Me.AH02TWM.Name = "AH02TWM"
        Me.AH02TWM.ReadOnly = True
        Me.AH02TWM.Size = New System.Drawing.Size(26, 24)
        Me.AH02TWM.TabIndex = 18
        Me.AH02TWM.TabStop = False
        Me.AH02TWM.Text = "00"
        Me.AH02TWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH02TWH
        '
        Me.AH02TWH.BackColor = System.Drawing.Color.White
        Me.AH02TWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02TWH.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02TWH.ForeColor = System.Drawing.Color.Black
        Me.AH02TWH.Location = New System.Drawing.Point(70, 3)
        Me.AH02TWH.Name = "AH02TWH"
        Me.AH02TWH.ReadOnly = True
        Me.AH02TWH.Size = New System.Drawing.Size(26, 24)
        Me.AH02TWH.TabIndex = 14
        Me.AH02TWH.TabStop = False
        Me.AH02TWH.Text = "00"
        Me.AH02TWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.ForeColor = System.Drawing.Color.Black
        Me.TextBox45.Location = New System.Drawing.Point(94, 3)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(10, 24)
        Me.TextBox45.TabIndex = 15
        Me.TextBox45.TabStop = False
        Me.TextBox45.Text = ":"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.White
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.ForeColor = System.Drawing.Color.Black
        Me.TextBox48.Location = New System.Drawing.Point(126, 3)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(10, 24)
        Me.TextBox48.TabIndex = 20
        Me.TextBox48.TabStop = False
        Me.TextBox48.Text = ":"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH02TWS
        '
        Me.AH02TWS.BackColor = System.Drawing.Color.White
        Me.AH02TWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02TWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02TWS.ForeColor = System.Drawing.Color.Black
        Me.AH02TWS.Location = New System.Drawing.Point(133, 3)
        Me.AH02TWS.Name = "AH02TWS"
        Me.AH02TWS.ReadOnly = True
        Me.AH02TWS.Size = New System.Drawing.Size(30, 24)
        Me.AH02TWS.TabIndex = 16
        Me.AH02TWS.TabStop = False
        Me.AH02TWS.Text = "00"
        Me.AH02TWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.White
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.AH02AA)
        Me.Panel23.Location = New System.Drawing.Point(134, 102)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(40, 32)
        Me.Panel23.TabIndex = 22
        '
        'AH02AA
        '
        Me.AH02AA.BackColor = System.Drawing.Color.White
        Me.AH02AA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02AA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02AA.ForeColor = System.Drawing.Color.Black
        Me.AH02AA.Location = New System.Drawing.Point(3, 3)
        Me.AH02AA.Name = "AH02AA"
        Me.AH02AA.ReadOnly = True
        Me.AH02AA.Size = New System.Drawing.Size(32, 24)
        Me.AH02AA.TabIndex = 14
        Me.AH02AA.TabStop = False
        Me.AH02AA.Text = "00"
        Me.AH02AA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.AH02AWS)
        Me.Panel24.Controls.Add(Me.AH02AWM)
        Me.Panel24.Controls.Add(Me.TextBox52)
        Me.Panel24.Location = New System.Drawing.Point(269, 36)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(71, 32)
        Me.Panel24.TabIndex = 22
        '
        'AH02AWS
        '
        Me.AH02AWS.BackColor = System.Drawing.Color.White
        Me.AH02AWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02AWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02AWS.ForeColor = System.Drawing.Color.Black
        Me.AH02AWS.Location = New System.Drawing.Point(36, 3)
        Me.AH02AWS.Name = "AH02AWS"
        Me.AH02AWS.ReadOnly = True
        Me.AH02AWS.Size = New System.Drawing.Size(30, 24)
        Me.AH02AWS.TabIndex = 16
        Me.AH02AWS.TabStop = False
        Me.AH02AWS.Text = "00"
        Me.AH02AWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH02AWM
        '
        Me.AH02AWM.BackColor = System.Drawing.Color.White
        Me.AH02AWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02AWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02AWM.ForeColor = System.Drawing.Color.Black
        Me.AH02AWM.Location = New System.Drawing.Point(3, 3)
        Me.AH02AWM.Name = "AH02AWM"
        Me.AH02AWM.ReadOnly = True
        Me.AH02AWM.Size = New System.Drawing.Size(26, 24)
        Me.AH02AWM.TabIndex = 14
        Me.AH02AWM.TabStop = False
        Me.AH02AWM.Text = "00"
        Me.AH02AWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.White
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.ForeColor = System.Drawing.Color.Black
        Me.TextBox52.Location = New System.Drawing.Point(21, 3)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(23, 24)
        Me.TextBox52.TabIndex = 15
        Me.TextBox52.TabStop = False
        Me.TextBox52.Text = ":"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.White
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.AH02PWS)
        Me.Panel25.Controls.Add(Me.AH02PWM)
        Me.Panel25.Controls.Add(Me.TextBox53)
        Me.Panel25.Location = New System.Drawing.Point(197, 36)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(71, 32)
        Me.Panel25.TabIndex = 21
        '
        'AH02PWS
        '
        Me.AH02PWS.BackColor = System.Drawing.Color.White
        Me.AH02PWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02PWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02PWS.ForeColor = System.Drawing.Color.Black
        Me.AH02PWS.Location = New System.Drawing.Point(36, 3)
        Me.AH02PWS.Name = "AH02PWS"
        Me.AH02PWS.ReadOnly = True
        Me.AH02PWS.Size = New System.Drawing.Size(30, 24)
        Me.AH02PWS.TabIndex = 16
        Me.AH02PWS.TabStop = False
        Me.AH02PWS.Text = "00"
        Me.AH02PWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH02PWM
        '
        Me.AH02PWM.BackColor = System.Drawing.Color.White
        Me.AH02PWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH02PWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH02PWM.ForeColor = System.Drawing.Color.Black
        Me.AH02PWM.Location = New System.Drawing.Point(3, 3)
        Me.AH02PWM.Name = "AH02PWM"
        Me.AH02PWM.ReadOnly = True
        Me.AH02PWM.Size = New System.Drawing.Size(26, 24)
        Me.AH02PWM.TabIndex = 14
        Me.AH02PWM.TabStop = False
        Me.AH02PWM.Text = "00"
        Me.AH02PWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.White
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.ForeColor = System.Drawing.Color.Black
        Me.TextBox53.Location = New System.Drawing.Point(21, 3)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(23, 24)
        Me.TextBox53.TabIndex = 15
        Me.TextBox53.TabStop = False
        Me.TextBox53.Text = ":"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03PWM
        '
        Me.AH03PWM.BackColor = System.Drawing.Color.White
        Me.AH03PWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03PWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03PWM.ForeColor = System.Drawing.Color.Black
        Me.AH03PWM.Location = New System.Drawing.Point(3, 3)
        Me.AH03PWM.Name = "AH03PWM"
        Me.AH03PWM.ReadOnly = True
        Me.AH03PWM.Size = New System.Drawing.Size(26, 24)
        Me.AH03PWM.TabIndex = 14
        Me.AH03PWM.TabStop = False
        Me.AH03PWM.Text = "00"
        Me.AH03PWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03PWS
        '
        Me.AH03PWS.BackColor = System.Drawing.Color.White
        Me.AH03PWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03PWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03PWS.ForeColor = System.Drawing.Color.Black
        Me.AH03PWS.Location = New System.Drawing.Point(36, 3)
        Me.AH03PWS.Name = "AH03PWS"
        Me.AH03PWS.ReadOnly = True
    End Sub

End Class
