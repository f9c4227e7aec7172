Partial Class DashBoard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'Button1
        '
        Me.Button1.Size = New System.Drawing.Size(21, 21)
        Me.Button1.TabIndex = 196
        Me.Button1.UseVisualStyleBackColor = False
        '
        'IVRCNT
        '
        Me.IVRCNT.BackColor = System.Drawing.Color.White
        Me.IVRCNT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IVRCNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IVRCNT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IVRCNT.Location = New System.Drawing.Point(767, 561)
        Me.IVRCNT.Name = "IVRCNT"
        Me.IVRCNT.ReadOnly = True
        Me.IVRCNT.Size = New System.Drawing.Size(26, 26)
        Me.IVRCNT.TabIndex = 185
        Me.IVRCNT.TabStop = False
        Me.IVRCNT.Text = "00"
        Me.IVRCNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IVRCNT.Visible = False
        '
        'AH01
        '
        Me.AH01.BackColor = System.Drawing.Color.Transparent
        Me.AH01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AH01.Controls.Add(Me.Label22)
        Me.AH01.Controls.Add(Me.Label41)
        Me.AH01.Controls.Add(Me.Label40)
        Me.AH01.Controls.Add(Me.Label35)
        Me.AH01.Controls.Add(Me.Label16)
        Me.AH01.Controls.Add(Me.Panel41)
        Me.AH01.Controls.Add(Me.Panel42)
        Me.AH01.Controls.Add(Me.Panel43)
        Me.AH01.Controls.Add(Me.Panel44)
        Me.AH01.Controls.Add(Me.Panel45)
        Me.AH01.Controls.Add(Me.Panel46)
        Me.AH01.Controls.Add(Me.Panel47)
        Me.AH01.Controls.Add(Me.Panel48)
        Me.AH01.Controls.Add(Me.Panel49)
        Me.AH01.Controls.Add(Me.Panel2)
        Me.AH01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AH01.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01.ForeColor = System.Drawing.Color.Black
        Me.AH01.Location = New System.Drawing.Point(10, 9)
        Me.AH01.Name = "AH01"
        Me.AH01.Size = New System.Drawing.Size(413, 145)
        Me.AH01.TabIndex = 205
        Me.AH01.TabStop = False
        Me.AH01.Text = "actual hour"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(96, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(251, 18)
        Me.Label22.TabIndex = 228
        Me.Label22.Text = "Total                      Peak         Average"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(362, 40)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 24)
        Me.Label41.TabIndex = 242
        Me.Label41.Text = "Time"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(354, 111)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(64, 18)
        Me.Label40.TabIndex = 241
        Me.Label40.Text = "Aband."
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(360, 73)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 24)
        Me.Label35.TabIndex = 240
        Me.Label35.Text = "Calls"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(165, 112)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 18)
        Me.Label16.TabIndex = 226
        Me.Label16.Text = "%"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.White
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.AH01PA)
        Me.Panel41.Location = New System.Drawing.Point(197, 102)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(71, 32)
        Me.Panel41.TabIndex = 151
        '
        'AH01PA
        '
        Me.AH01PA.BackColor = System.Drawing.Color.White
        Me.AH01PA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01PA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01PA.ForeColor = System.Drawing.Color.Black
        Me.AH01PA.Location = New System.Drawing.Point(3, 3)
        Me.AH01PA.Name = "AH01PA"
        Me.AH01PA.ReadOnly = True
        Me.AH01PA.Size = New System.Drawing.Size(63, 24)
        Me.AH01PA.TabIndex = 14
        Me.AH01PA.TabStop = False
        Me.AH01PA.Text = "000"
        Me.AH01PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.White
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.AH01PC)
        Me.Panel42.Location = New System.Drawing.Point(197, 69)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(71, 32)
        Me.Panel42.TabIndex = 151
        '
        'AH01PC
        '
        Me.AH01PC.BackColor = System.Drawing.Color.White
        Me.AH01PC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01PC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01PC.ForeColor = System.Drawing.Color.Black
        Me.AH01PC.Location = New System.Drawing.Point(3, 3)
        Me.AH01PC.Name = "AH01PC"
        Me.AH01PC.ReadOnly = True
        Me.AH01PC.Size = New System.Drawing.Size(63, 24)
        Me.AH01PC.TabIndex = 14
        Me.AH01PC.TabStop = False
        Me.AH01PC.Text = "000"
        Me.AH01PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.White
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.AH01AC)
        Me.Panel43.Location = New System.Drawing.Point(269, 69)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(71, 32)
        Me.Panel43.TabIndex = 150
        '
        'AH01AC
        '
        Me.AH01AC.BackColor = System.Drawing.Color.White
        Me.AH01AC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01AC.ForeColor = System.Drawing.Color.Black
        Me.AH01AC.Location = New System.Drawing.Point(3, 3)
        Me.AH01AC.Name = "AH01AC"
        Me.AH01AC.ReadOnly = True
        Me.AH01AC.Size = New System.Drawing.Size(63, 24)
        Me.AH01AC.TabIndex = 14
        Me.AH01AC.TabStop = False
        Me.AH01AC.Text = "000"
        Me.AH01AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.White
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.AH01AAS)
        Me.Panel44.Controls.Add(Me.AH01AAM)
        Me.Panel44.Controls.Add(Me.TextBox1)
        Me.Panel44.Location = New System.Drawing.Point(269, 102)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(71, 32)
        Me.Panel44.TabIndex = 23
        '
        'AH01AAS
        '
        Me.AH01AAS.BackColor = System.Drawing.Color.White
        Me.AH01AAS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01AAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01AAS.ForeColor = System.Drawing.Color.Black
        Me.AH01AAS.Location = New System.Drawing.Point(36, 3)
        Me.AH01AAS.Name = "AH01AAS"
        Me.AH01AAS.ReadOnly = True
        Me.AH01AAS.Size = New System.Drawing.Size(30, 24)
        Me.AH01AAS.TabIndex = 16
        Me.AH01AAS.TabStop = False
        Me.AH01AAS.Text = "00"
        Me.AH01AAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH01AAM
        '
        Me.AH01AAM.BackColor = System.Drawing.Color.White
        Me.AH01AAM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01AAM.ForeColor = System.Drawing.Color.Black
        Me.AH01AAM.Location = New System.Drawing.Point(3, 3)
        Me.AH01AAM.Name = "AH01AAM"
        Me.AH01AAM.ReadOnly = True
        Me.AH01AAM.Size = New System.Drawing.Size(26, 24)
        Me.AH01AAM.TabIndex = 14
        Me.AH01AAM.TabStop = False
        Me.AH01AAM.Text = "00"
        Me.AH01AAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(21, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(23, 24)
        Me.TextBox1.TabIndex = 15
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = ":"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.White
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.AH01TA)
        Me.Panel45.Controls.Add(Me.Label15)
        Me.Panel45.Location = New System.Drawing.Point(28, 102)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(95, 32)
        Me.Panel45.TabIndex = 21
        '
        'AH01TA
        '
        Me.AH01TA.BackColor = System.Drawing.Color.White
        Me.AH01TA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01TA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01TA.ForeColor = System.Drawing.Color.Black
        Me.AH01TA.Location = New System.Drawing.Point(3, 3)
        Me.AH01TA.Name = "AH01TA"
        Me.AH01TA.ReadOnly = True
        Me.AH01TA.Size = New System.Drawing.Size(87, 24)
        Me.AH01TA.TabIndex = 14
        Me.AH01TA.TabStop = False
        Me.AH01TA.Text = "00000"
        Me.AH01TA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(-861, 161)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 21)
        Me.Label15.TabIndex = 147
        Me.Label15.Text = "abandoned"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.White
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.AH01TC)
        Me.Panel46.Location = New System.Drawing.Point(28, 69)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(95, 32)
        Me.Panel46.TabIndex = 21
        '
        'AH01TC
        '
        Me.AH01TC.BackColor = System.Drawing.Color.White
        Me.AH01TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01TC.ForeColor = System.Drawing.Color.Black
        Me.AH01TC.Location = New System.Drawing.Point(3, 3)
        Me.AH01TC.Name = "AH01TC"
        Me.AH01TC.ReadOnly = True
        Me.AH01TC.Size = New System.Drawing.Size(87, 24)
        Me.AH01TC.TabIndex = 14
        Me.AH01TC.TabStop = False
        Me.AH01TC.Text = "000000"
        Me.AH01TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.White
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Controls.Add(Me.AH01TWD)
        Me.Panel47.Controls.Add(Me.TextBox4)
        Me.Panel47.Controls.Add(Me.AH01TWM)
        Me.Panel47.Controls.Add(Me.AH01TWH)
        Me.Panel47.Controls.Add(Me.TextBox6)
        Me.Panel47.Controls.Add(Me.TextBox7)
        Me.Panel47.Controls.Add(Me.AH01TWS)
        Me.Panel47.Location = New System.Drawing.Point(28, 36)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(168, 32)
        Me.Panel47.TabIndex = 23
        '
        'AH01TWD
        '
        Me.AH01TWD.BackColor = System.Drawing.Color.White
        Me.AH01TWD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01TWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01TWD.ForeColor = System.Drawing.Color.Black
        Me.AH01TWD.Location = New System.Drawing.Point(3, 3)
        Me.AH01TWD.Name = "AH01TWD"
        Me.AH01TWD.ReadOnly = True
        Me.AH01TWD.Size = New System.Drawing.Size(59, 24)
        Me.AH01TWD.TabIndex = 22
        Me.AH01TWD.TabStop = False
        Me.AH01TWD.Text = "0000"
        Me.AH01TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(60, 3)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(10, 24)
        Me.TextBox4.TabIndex = 21
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "."
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH01TWM
        '
        Me.AH01TWM.BackColor = System.Drawing.Color.White
        Me.AH01TWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01TWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01TWM.ForeColor = System.Drawing.Color.Black
        Me.AH01TWM.Location = New System.Drawing.Point(102, 3)
        Me.AH01TWM.Name = "AH01TWM"
        Me.AH01TWM.ReadOnly = True
        Me.AH01TWM.Size = New System.Drawing.Size(26, 24)
        Me.AH01TWM.TabIndex = 18
        Me.AH01TWM.TabStop = False
        Me.AH01TWM.Text = "00"
        Me.AH01TWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH01TWH
        '
        Me.AH01TWH.BackColor = System.Drawing.Color.White
        Me.AH01TWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01TWH.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01TWH.ForeColor = System.Drawing.Color.Black
        Me.AH01TWH.Location = New System.Drawing.Point(70, 3)
        Me.AH01TWH.Name = "AH01TWH"
        Me.AH01TWH.ReadOnly = True
        Me.AH01TWH.Size = New System.Drawing.Size(26, 24)
        Me.AH01TWH.TabIndex = 14
        Me.AH01TWH.TabStop = False
        Me.AH01TWH.Text = "00"
        Me.AH01TWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.Location = New System.Drawing.Point(94, 3)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(10, 24)
        Me.TextBox6.TabIndex = 15
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = ":"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(126, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(10, 24)
        Me.TextBox7.TabIndex = 20
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = ":"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH01TWS
        '
        Me.AH01TWS.BackColor = System.Drawing.Color.White
        Me.AH01TWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01TWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01TWS.ForeColor = System.Drawing.Color.Black
        Me.AH01TWS.Location = New System.Drawing.Point(133, 3)
        Me.AH01TWS.Name = "AH01TWS"
        Me.AH01TWS.ReadOnly = True
        Me.AH01TWS.Size = New System.Drawing.Size(30, 24)
        Me.AH01TWS.TabIndex = 16
        Me.AH01TWS.TabStop = False
        Me.AH01TWS.Text = "00"
        Me.AH01TWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.White
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.AH01AA)
        Me.Panel48.Location = New System.Drawing.Point(124, 102)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(40, 32)
        Me.Panel48.TabIndex = 22
        '
        'AH01AA
        '
        Me.AH01AA.BackColor = System.Drawing.Color.White
        Me.AH01AA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01AA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01AA.ForeColor = System.Drawing.Color.Black
        Me.AH01AA.Location = New System.Drawing.Point(3, 3)
        Me.AH01AA.Name = "AH01AA"
        Me.AH01AA.ReadOnly = True
        Me.AH01AA.Size = New System.Drawing.Size(32, 24)
        Me.AH01AA.TabIndex = 14
        Me.AH01AA.TabStop = False
        Me.AH01AA.Text = "00"
        Me.AH01AA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.White
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Controls.Add(Me.AH01AWS)
        Me.Panel49.Controls.Add(Me.AH01AWM)
        Me.Panel49.Controls.Add(Me.TextBox8)
        Me.Panel49.Location = New System.Drawing.Point(269, 36)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(71, 32)
        Me.Panel49.TabIndex = 22
        '
        'AH01AWS
        '
        Me.AH01AWS.BackColor = System.Drawing.Color.White
        Me.AH01AWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01AWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01AWS.ForeColor = System.Drawing.Color.Black
        Me.AH01AWS.Location = New System.Drawing.Point(36, 3)
        Me.AH01AWS.Name = "AH01AWS"
        Me.AH01AWS.ReadOnly = True
        Me.AH01AWS.Size = New System.Drawing.Size(30, 24)
        Me.AH01AWS.TabIndex = 16
        Me.AH01AWS.TabStop = False
        Me.AH01AWS.Text = "00"
        Me.AH01AWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH01AWM
        '
        Me.AH01AWM.BackColor = System.Drawing.Color.White
        Me.AH01AWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01AWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01AWM.ForeColor = System.Drawing.Color.Black
        Me.AH01AWM.Location = New System.Drawing.Point(3, 3)
        Me.AH01AWM.Name = "AH01AWM"
        Me.AH01AWM.ReadOnly = True
        Me.AH01AWM.Size = New System.Drawing.Size(26, 24)
        Me.AH01AWM.TabIndex = 14
        Me.AH01AWM.TabStop = False
        Me.AH01AWM.Text = "00"
        Me.AH01AWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(21, 3)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(23, 24)
        Me.TextBox8.TabIndex = 15
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = ":"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.AH01PWS)
        Me.Panel2.Controls.Add(Me.AH01PWM)
        Me.Panel2.Controls.Add(Me.TextBox9)
        Me.Panel2.Location = New System.Drawing.Point(197, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(71, 32)
        Me.Panel2.TabIndex = 21
        '
        'AH01PWS
        '
        Me.AH01PWS.BackColor = System.Drawing.Color.White
        Me.AH01PWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01PWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01PWS.ForeColor = System.Drawing.Color.Black
        Me.AH01PWS.Location = New System.Drawing.Point(36, 3)
        Me.AH01PWS.Name = "AH01PWS"
        Me.AH01PWS.ReadOnly = True
        Me.AH01PWS.Size = New System.Drawing.Size(30, 24)
        Me.AH01PWS.TabIndex = 16
        Me.AH01PWS.TabStop = False
        Me.AH01PWS.Text = "00"
        Me.AH01PWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH01PWM
        '
        Me.AH01PWM.BackColor = System.Drawing.Color.White
        Me.AH01PWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH01PWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH01PWM.ForeColor = System.Drawing.Color.Black
        Me.AH01PWM.Location = New System.Drawing.Point(3, 3)
        Me.AH01PWM.Name = "AH01PWM"
        Me.AH01PWM.ReadOnly = True
        Me.AH01PWM.Size = New System.Drawing.Size(26, 24)
        Me.AH01PWM.TabIndex = 14
        Me.AH01PWM.TabStop = False
        Me.AH01PWM.Text = "00"
        Me.AH01PWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(21, 3)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(23, 24)
        Me.TextBox9.TabIndex = 15
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = ":"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH07
        '
        Me.AH07.BackColor = System.Drawing.Color.Transparent
        Me.AH07.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AH07.Controls.Add(Me.Label19)
        Me.AH07.Controls.Add(Me.Label13)
        Me.AH07.Controls.Add(Me.Panel7)
        Me.AH07.Controls.Add(Me.Panel10)
        Me.AH07.Controls.Add(Me.Panel16)
        Me.AH07.Controls.Add(Me.Panel17)
        Me.AH07.Controls.Add(Me.Panel18)
        Me.AH07.Controls.Add(Me.Panel19)
        Me.AH07.Controls.Add(Me.Panel20)
        Me.AH07.Controls.Add(Me.Panel21)
        Me.AH07.Controls.Add(Me.Panel22)
        Me.AH07.Controls.Add(Me.Panel32)
        Me.AH07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AH07.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07.ForeColor = System.Drawing.Color.Black
        Me.AH07.Location = New System.Drawing.Point(435, 9)
        Me.AH07.Name = "AH07"
        Me.AH07.Size = New System.Drawing.Size(344, 145)
        Me.AH07.TabIndex = 206
        Me.AH07.TabStop = False
        Me.AH07.Text = "today"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(100, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(251, 18)
        Me.Label19.TabIndex = 227
        Me.Label19.Text = "Total                      Peak         Average"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(166, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 18)
        Me.Label13.TabIndex = 225
        Me.Label13.Text = "%"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.AH07PA)
        Me.Panel7.Location = New System.Drawing.Point(197, 102)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(71, 32)
        Me.Panel7.TabIndex = 151
        '
        'AH07PA
        '
        Me.AH07PA.BackColor = System.Drawing.Color.White
        Me.AH07PA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07PA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07PA.ForeColor = System.Drawing.Color.Black
        Me.AH07PA.Location = New System.Drawing.Point(3, 3)
        Me.AH07PA.Name = "AH07PA"
        Me.AH07PA.ReadOnly = True
        Me.AH07PA.Size = New System.Drawing.Size(63, 24)
        Me.AH07PA.TabIndex = 14
        Me.AH07PA.TabStop = False
        Me.AH07PA.Text = "000"
        Me.AH07PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.AH07PC)
        Me.Panel10.Location = New System.Drawing.Point(197, 69)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(71, 32)
        Me.Panel10.TabIndex = 151
        '
        'AH07PC
        '
        Me.AH07PC.BackColor = System.Drawing.Color.White
        Me.AH07PC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07PC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07PC.ForeColor = System.Drawing.Color.Black
        Me.AH07PC.Location = New System.Drawing.Point(3, 3)
        Me.AH07PC.Name = "AH07PC"
        Me.AH07PC.ReadOnly = True
        Me.AH07PC.Size = New System.Drawing.Size(63, 24)
        Me.AH07PC.TabIndex = 14
        Me.AH07PC.TabStop = False
        Me.AH07PC.Text = "000"
        Me.AH07PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.AH07AC)
        Me.Panel16.Location = New System.Drawing.Point(269, 69)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(71, 32)
        Me.Panel16.TabIndex = 150
        '
        'AH07AC
        '
        Me.AH07AC.BackColor = System.Drawing.Color.White
        Me.AH07AC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07AC.ForeColor = System.Drawing.Color.Black
        Me.AH07AC.Location = New System.Drawing.Point(3, 3)
        Me.AH07AC.Name = "AH07AC"
        Me.AH07AC.ReadOnly = True
        Me.AH07AC.Size = New System.Drawing.Size(63, 24)
        Me.AH07AC.TabIndex = 14
        Me.AH07AC.TabStop = False
        Me.AH07AC.Text = "000"
        Me.AH07AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.AH07AAS)
        Me.Panel17.Controls.Add(Me.AH07AAM)
        Me.Panel17.Controls.Add(Me.TextBox11)
        Me.Panel17.Location = New System.Drawing.Point(269, 102)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(71, 32)
        Me.Panel17.TabIndex = 23
        '
        'AH07AAS
        '
        Me.AH07AAS.BackColor = System.Drawing.Color.White
        Me.AH07AAS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07AAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07AAS.ForeColor = System.Drawing.Color.Black
        Me.AH07AAS.Location = New System.Drawing.Point(36, 3)
        Me.AH07AAS.Name = "AH07AAS"
        Me.AH07AAS.ReadOnly = True
        Me.AH07AAS.Size = New System.Drawing.Size(30, 24)
        Me.AH07AAS.TabIndex = 16
        Me.AH07AAS.TabStop = False
        Me.AH07AAS.Text = "00"
        Me.AH07AAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH07AAM
        '
        Me.AH07AAM.BackColor = System.Drawing.Color.White
        Me.AH07AAM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07AAM.ForeColor = System.Drawing.Color.Black
        Me.AH07AAM.Location = New System.Drawing.Point(3, 3)
        Me.AH07AAM.Name = "AH07AAM"
        Me.AH07AAM.ReadOnly = True
        Me.AH07AAM.Size = New System.Drawing.Size(26, 24)
        Me.AH07AAM.TabIndex = 14
        Me.AH07AAM.TabStop = False
        Me.AH07AAM.Text = "00"
        Me.AH07AAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.Black
        Me.TextBox11.Location = New System.Drawing.Point(21, 3)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(23, 24)
        Me.TextBox11.TabIndex = 15
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = ":"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.AH07TA)
        Me.Panel18.Controls.Add(Me.Label3)
        Me.Panel18.Location = New System.Drawing.Point(28, 102)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(95, 32)
        Me.Panel18.TabIndex = 21
        '
        'AH07TA
        '
        Me.AH07TA.BackColor = System.Drawing.Color.White
        Me.AH07TA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07TA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07TA.ForeColor = System.Drawing.Color.Black
        Me.AH07TA.Location = New System.Drawing.Point(3, 3)
        Me.AH07TA.Name = "AH07TA"
        Me.AH07TA.ReadOnly = True
        Me.AH07TA.Size = New System.Drawing.Size(87, 24)
        Me.AH07TA.TabIndex = 14
        Me.AH07TA.TabStop = False
        Me.AH07TA.Text = "00000"
        Me.AH07TA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(-861, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 21)
        Me.Label3.TabIndex = 147
        Me.Label3.Text = "abandoned"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.AH07TC)
        Me.Panel19.Location = New System.Drawing.Point(28, 69)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(95, 32)
        Me.Panel19.TabIndex = 21
        '
        'AH07TC
        '
        Me.AH07TC.BackColor = System.Drawing.Color.White
        Me.AH07TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07TC.ForeColor = System.Drawing.Color.Black
        Me.AH07TC.Location = New System.Drawing.Point(3, 3)
        Me.AH07TC.Name = "AH07TC"
        Me.AH07TC.ReadOnly = True
        Me.AH07TC.Size = New System.Drawing.Size(87, 24)
        Me.AH07TC.TabIndex = 14
        Me.AH07TC.TabStop = False
        Me.AH07TC.Text = "000000"
        Me.AH07TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.AH07TWD)
        Me.Panel20.Controls.Add(Me.TextBox20)
        Me.Panel20.Controls.Add(Me.AH07TWM)
        Me.Panel20.Controls.Add(Me.AH07TWH)
        Me.Panel20.Controls.Add(Me.TextBox23)
        Me.Panel20.Controls.Add(Me.TextBox27)
        Me.Panel20.Controls.Add(Me.AH07TWS)
        Me.Panel20.Location = New System.Drawing.Point(28, 36)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(168, 32)
        Me.Panel20.TabIndex = 23
        '
        'AH07TWD
        '
        Me.AH07TWD.BackColor = System.Drawing.Color.White
        Me.AH07TWD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07TWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07TWD.ForeColor = System.Drawing.Color.Black
        Me.AH07TWD.Location = New System.Drawing.Point(3, 3)
        Me.AH07TWD.Name = "AH07TWD"
        Me.AH07TWD.ReadOnly = True
        Me.AH07TWD.Size = New System.Drawing.Size(59, 24)
        Me.AH07TWD.TabIndex = 22
        Me.AH07TWD.TabStop = False
        Me.AH07TWD.Text = "0000"
        Me.AH07TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.ForeColor = System.Drawing.Color.Black
        Me.TextBox20.Location = New System.Drawing.Point(60, 3)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(10, 24)
        Me.TextBox20.TabIndex = 21
        Me.TextBox20.TabStop = False
        Me.TextBox20.Text = "."
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH07TWM
        '
        Me.AH07TWM.BackColor = System.Drawing.Color.White
        Me.AH07TWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07TWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07TWM.ForeColor = System.Drawing.Color.Black
        Me.AH07TWM.Location = New System.Drawing.Point(102, 3)
        Me.AH07TWM.Name = "AH07TWM"
        Me.AH07TWM.ReadOnly = True
        Me.AH07TWM.Size = New System.Drawing.Size(26, 24)
        Me.AH07TWM.TabIndex = 18
        Me.AH07TWM.TabStop = False
        Me.AH07TWM.Text = "00"
        Me.AH07TWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH07TWH
        '
        Me.AH07TWH.BackColor = System.Drawing.Color.White
        Me.AH07TWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07TWH.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07TWH.ForeColor = System.Drawing.Color.Black
        Me.AH07TWH.Location = New System.Drawing.Point(70, 3)
        Me.AH07TWH.Name = "AH07TWH"
        Me.AH07TWH.ReadOnly = True
        Me.AH07TWH.Size = New System.Drawing.Size(26, 24)
        Me.AH07TWH.TabIndex = 14
        Me.AH07TWH.TabStop = False
        Me.AH07TWH.Text = "00"
        Me.AH07TWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.ForeColor = System.Drawing.Color.Black
        Me.TextBox23.Location = New System.Drawing.Point(94, 3)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(10, 24)
        Me.TextBox23.TabIndex = 15
        Me.TextBox23.TabStop = False
        Me.TextBox23.Text = ":"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.ForeColor = System.Drawing.Color.Black
        Me.TextBox27.Location = New System.Drawing.Point(126, 3)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(10, 24)
        Me.TextBox27.TabIndex = 20
        Me.TextBox27.TabStop = False
        Me.TextBox27.Text = ":"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH07TWS
        '
        Me.AH07TWS.BackColor = System.Drawing.Color.White
        Me.AH07TWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07TWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07TWS.ForeColor = System.Drawing.Color.Black
        Me.AH07TWS.Location = New System.Drawing.Point(133, 3)
        Me.AH07TWS.Name = "AH07TWS"
        Me.AH07TWS.ReadOnly = True
        Me.AH07TWS.Size = New System.Drawing.Size(30, 24)
        Me.AH07TWS.TabIndex = 16
        Me.AH07TWS.TabStop = False
        Me.AH07TWS.Text = "00"
        Me.AH07TWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.AH07AA)
        Me.Panel21.Location = New System.Drawing.Point(124, 102)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(40, 32)
        Me.Panel21.TabIndex = 22
        '
        'AH07AA
        '
        Me.AH07AA.BackColor = System.Drawing.Color.White
        Me.AH07AA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07AA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07AA.ForeColor = System.Drawing.Color.Black
        Me.AH07AA.Location = New System.Drawing.Point(3, 3)
        Me.AH07AA.Name = "AH07AA"
        Me.AH07AA.ReadOnly = True
        Me.AH07AA.Size = New System.Drawing.Size(32, 24)
        Me.AH07AA.TabIndex = 14
        Me.AH07AA.TabStop = False
        Me.AH07AA.Text = "00"
        Me.AH07AA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.White
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.AH07AWS)
        Me.Panel22.Controls.Add(Me.AH07AWM)
        Me.Panel22.Controls.Add(Me.TextBox24)
        Me.Panel22.Location = New System.Drawing.Point(269, 36)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(71, 32)
        Me.Panel22.TabIndex = 22
        '
        'AH07AWS
        '
        Me.AH07AWS.BackColor = System.Drawing.Color.White
        Me.AH07AWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07AWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07AWS.ForeColor = System.Drawing.Color.Black
        Me.AH07AWS.Location = New System.Drawing.Point(36, 3)
        Me.AH07AWS.Name = "AH07AWS"
        Me.AH07AWS.ReadOnly = True
        Me.AH07AWS.Size = New System.Drawing.Size(30, 24)
        Me.AH07AWS.TabIndex = 16
        Me.AH07AWS.TabStop = False
        Me.AH07AWS.Text = "00"
        Me.AH07AWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH07AWM
        '
        Me.AH07AWM.BackColor = System.Drawing.Color.White
        Me.AH07AWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07AWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07AWM.ForeColor = System.Drawing.Color.Black
        Me.AH07AWM.Location = New System.Drawing.Point(3, 3)
        Me.AH07AWM.Name = "AH07AWM"
        Me.AH07AWM.ReadOnly = True
        Me.AH07AWM.Size = New System.Drawing.Size(26, 24)
        Me.AH07AWM.TabIndex = 14
        Me.AH07AWM.TabStop = False
        Me.AH07AWM.Text = "00"
        Me.AH07AWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.Black
        Me.TextBox24.Location = New System.Drawing.Point(21, 3)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(23, 24)
        Me.TextBox24.TabIndex = 15
        Me.TextBox24.TabStop = False
        Me.TextBox24.Text = ":"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.White
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.AH07PWS)
        Me.Panel32.Controls.Add(Me.AH07PWM)
        Me.Panel32.Controls.Add(Me.TextBox49)
        Me.Panel32.Location = New System.Drawing.Point(197, 36)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(71, 32)
        Me.Panel32.TabIndex = 21
        '
        'AH07PWS
        '
        Me.AH07PWS.BackColor = System.Drawing.Color.White
        Me.AH07PWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07PWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07PWS.ForeColor = System.Drawing.Color.Black
        Me.AH07PWS.Location = New System.Drawing.Point(36, 3)
        Me.AH07PWS.Name = "AH07PWS"
        Me.AH07PWS.ReadOnly = True
        Me.AH07PWS.Size = New System.Drawing.Size(30, 24)
        Me.AH07PWS.TabIndex = 16
        Me.AH07PWS.TabStop = False
        Me.AH07PWS.Text = "00"
        Me.AH07PWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH07PWM
        '
        Me.AH07PWM.BackColor = System.Drawing.Color.White
        Me.AH07PWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH07PWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH07PWM.ForeColor = System.Drawing.Color.Black
        Me.AH07PWM.Location = New System.Drawing.Point(3, 3)
        Me.AH07PWM.Name = "AH07PWM"
        Me.AH07PWM.ReadOnly = True
        Me.AH07PWM.Size = New System.Drawing.Size(26, 24)
        Me.AH07PWM.TabIndex = 14
        Me.AH07PWM.TabStop = False
        Me.AH07PWM.Text = "00"
        Me.AH07PWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.White
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.ForeColor = System.Drawing.Color.Black
        Me.TextBox49.Location = New System.Drawing.Point(21, 3)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(23, 24)
        Me.TextBox49.TabIndex = 15
        Me.TextBox49.TabStop = False
        Me.TextBox49.Text = ":"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH08
        '
        Me.AH08.BackColor = System.Drawing.Color.Transparent
        Me.AH08.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AH08.Controls.Add(Me.Label21)
        Me.AH08.Controls.Add(Me.Label23)
        Me.AH08.Controls.Add(Me.Label25)
        Me.AH08.Controls.Add(Me.Label26)
        Me.AH08.Controls.Add(Me.Label18)
        Me.AH08.Controls.Add(Me.Panel33)
        Me.AH08.Controls.Add(Me.Panel34)
        Me.AH08.Controls.Add(Me.Panel35)
    End Sub

End Class
