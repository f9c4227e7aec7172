Partial Class DashBoard
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.AH03PWS.Size = New System.Drawing.Size(30, 24)
        Me.AH03PWS.TabIndex = 16
        Me.AH03PWS.TabStop = False
        Me.AH03PWS.Text = "00"
        Me.AH03PWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03AWM
        '
        Me.AH03AWM.BackColor = System.Drawing.Color.White
        Me.AH03AWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03AWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03AWM.ForeColor = System.Drawing.Color.Black
        Me.AH03AWM.Location = New System.Drawing.Point(3, 3)
        Me.AH03AWM.Name = "AH03AWM"
        Me.AH03AWM.ReadOnly = True
        Me.AH03AWM.Size = New System.Drawing.Size(26, 24)
        Me.AH03AWM.TabIndex = 14
        Me.AH03AWM.TabStop = False
        Me.AH03AWM.Text = "00"
        Me.AH03AWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03AWS
        '
        Me.AH03AWS.BackColor = System.Drawing.Color.White
        Me.AH03AWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03AWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03AWS.ForeColor = System.Drawing.Color.Black
        Me.AH03AWS.Location = New System.Drawing.Point(36, 3)
        Me.AH03AWS.Name = "AH03AWS"
        Me.AH03AWS.ReadOnly = True
        Me.AH03AWS.Size = New System.Drawing.Size(30, 24)
        Me.AH03AWS.TabIndex = 16
        Me.AH03AWS.TabStop = False
        Me.AH03AWS.Text = "00"
        Me.AH03AWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03AA
        '
        Me.AH03AA.BackColor = System.Drawing.Color.White
        Me.AH03AA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03AA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03AA.ForeColor = System.Drawing.Color.Black
        Me.AH03AA.Location = New System.Drawing.Point(3, 3)
        Me.AH03AA.Name = "AH03AA"
        Me.AH03AA.ReadOnly = True
        Me.AH03AA.Size = New System.Drawing.Size(32, 24)
        Me.AH03AA.TabIndex = 14
        Me.AH03AA.TabStop = False
        Me.AH03AA.Text = "00"
        Me.AH03AA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03TWS
        '
        Me.AH03TWS.BackColor = System.Drawing.Color.White
        Me.AH03TWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03TWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03TWS.ForeColor = System.Drawing.Color.Black
        Me.AH03TWS.Location = New System.Drawing.Point(133, 3)
        Me.AH03TWS.Name = "AH03TWS"
        Me.AH03TWS.ReadOnly = True
        Me.AH03TWS.Size = New System.Drawing.Size(30, 24)
        Me.AH03TWS.TabIndex = 16
        Me.AH03TWS.TabStop = False
        Me.AH03TWS.Text = "00"
        Me.AH03TWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03TWH
        '
        Me.AH03TWH.BackColor = System.Drawing.Color.White
        Me.AH03TWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03TWH.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03TWH.ForeColor = System.Drawing.Color.Black
        Me.AH03TWH.Location = New System.Drawing.Point(70, 3)
        Me.AH03TWH.Name = "AH03TWH"
        Me.AH03TWH.ReadOnly = True
        Me.AH03TWH.Size = New System.Drawing.Size(26, 24)
        Me.AH03TWH.TabIndex = 14
        Me.AH03TWH.TabStop = False
        Me.AH03TWH.Text = "00"
        Me.AH03TWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03TWM
        '
        Me.AH03TWM.BackColor = System.Drawing.Color.White
        Me.AH03TWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03TWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03TWM.ForeColor = System.Drawing.Color.Black
        Me.AH03TWM.Location = New System.Drawing.Point(102, 3)
        Me.AH03TWM.Name = "AH03TWM"
        Me.AH03TWM.ReadOnly = True
        Me.AH03TWM.Size = New System.Drawing.Size(26, 24)
        Me.AH03TWM.TabIndex = 18
        Me.AH03TWM.TabStop = False
        Me.AH03TWM.Text = "00"
        Me.AH03TWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03TWD
        '
        Me.AH03TWD.BackColor = System.Drawing.Color.White
        Me.AH03TWD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03TWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03TWD.ForeColor = System.Drawing.Color.Black
        Me.AH03TWD.Location = New System.Drawing.Point(3, 3)
        Me.AH03TWD.Name = "AH03TWD"
        Me.AH03TWD.ReadOnly = True
        Me.AH03TWD.Size = New System.Drawing.Size(59, 24)
        Me.AH03TWD.TabIndex = 22
        Me.AH03TWD.TabStop = False
        Me.AH03TWD.Text = "0000"
        Me.AH03TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03TC
        '
        Me.AH03TC.BackColor = System.Drawing.Color.White
        Me.AH03TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03TC.ForeColor = System.Drawing.Color.Black
        Me.AH03TC.Location = New System.Drawing.Point(3, 3)
        Me.AH03TC.Name = "AH03TC"
        Me.AH03TC.ReadOnly = True
        Me.AH03TC.Size = New System.Drawing.Size(87, 24)
        Me.AH03TC.TabIndex = 14
        Me.AH03TC.TabStop = False
        Me.AH03TC.Text = "000000"
        Me.AH03TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03TA
        '
        Me.AH03TA.BackColor = System.Drawing.Color.White
        Me.AH03TA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03TA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03TA.ForeColor = System.Drawing.Color.Black
        Me.AH03TA.Location = New System.Drawing.Point(3, 3)
        Me.AH03TA.Name = "AH03TA"
        Me.AH03TA.ReadOnly = True
        Me.AH03TA.Size = New System.Drawing.Size(87, 24)
        Me.AH03TA.TabIndex = 14
        Me.AH03TA.TabStop = False
        Me.AH03TA.Text = "00000"
        Me.AH03TA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03AAM
        '
        Me.AH03AAM.BackColor = System.Drawing.Color.White
        Me.AH03AAM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03AAM.ForeColor = System.Drawing.Color.Black
        Me.AH03AAM.Location = New System.Drawing.Point(3, 3)
        Me.AH03AAM.Name = "AH03AAM"
        Me.AH03AAM.ReadOnly = True
        Me.AH03AAM.Size = New System.Drawing.Size(26, 24)
        Me.AH03AAM.TabIndex = 14
        Me.AH03AAM.TabStop = False
        Me.AH03AAM.Text = "00"
        Me.AH03AAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03AAS
        '
        Me.AH03AAS.BackColor = System.Drawing.Color.White
        Me.AH03AAS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03AAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03AAS.ForeColor = System.Drawing.Color.Black
        Me.AH03AAS.Location = New System.Drawing.Point(36, 3)
        Me.AH03AAS.Name = "AH03AAS"
        Me.AH03AAS.ReadOnly = True
        Me.AH03AAS.Size = New System.Drawing.Size(30, 24)
        Me.AH03AAS.TabIndex = 16
        Me.AH03AAS.TabStop = False
        Me.AH03AAS.Text = "00"
        Me.AH03AAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03AC
        '
        Me.AH03AC.BackColor = System.Drawing.Color.White
        Me.AH03AC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03AC.ForeColor = System.Drawing.Color.Black
        Me.AH03AC.Location = New System.Drawing.Point(3, 3)
        Me.AH03AC.Name = "AH03AC"
        Me.AH03AC.ReadOnly = True
        Me.AH03AC.Size = New System.Drawing.Size(63, 24)
        Me.AH03AC.TabIndex = 14
        Me.AH03AC.TabStop = False
        Me.AH03AC.Text = "000"
        Me.AH03AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03PC
        '
        Me.AH03PC.BackColor = System.Drawing.Color.White
        Me.AH03PC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03PC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03PC.ForeColor = System.Drawing.Color.Black
        Me.AH03PC.Location = New System.Drawing.Point(3, 3)
        Me.AH03PC.Name = "AH03PC"
        Me.AH03PC.ReadOnly = True
        Me.AH03PC.Size = New System.Drawing.Size(63, 24)
        Me.AH03PC.TabIndex = 14
        Me.AH03PC.TabStop = False
        Me.AH03PC.Text = "000"
        Me.AH03PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH03PA
        '
        Me.AH03PA.BackColor = System.Drawing.Color.White
        Me.AH03PA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH03PA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH03PA.ForeColor = System.Drawing.Color.Black
        Me.AH03PA.Location = New System.Drawing.Point(3, 3)
        Me.AH03PA.Name = "AH03PA"
        Me.AH03PA.ReadOnly = True
        Me.AH03PA.Size = New System.Drawing.Size(63, 24)
        Me.AH03PA.TabIndex = 14
        Me.AH03PA.TabStop = False
        Me.AH03PA.Text = "000"
        Me.AH03PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04PWM
        '
        Me.AH04PWM.BackColor = System.Drawing.Color.White
        Me.AH04PWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04PWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04PWM.ForeColor = System.Drawing.Color.Black
        Me.AH04PWM.Location = New System.Drawing.Point(3, 3)
        Me.AH04PWM.Name = "AH04PWM"
        Me.AH04PWM.ReadOnly = True
        Me.AH04PWM.Size = New System.Drawing.Size(26, 24)
        Me.AH04PWM.TabIndex = 14
        Me.AH04PWM.TabStop = False
        Me.AH04PWM.Text = "00"
        Me.AH04PWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04PWS
        '
        Me.AH04PWS.BackColor = System.Drawing.Color.White
        Me.AH04PWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04PWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04PWS.ForeColor = System.Drawing.Color.Black
        Me.AH04PWS.Location = New System.Drawing.Point(36, 3)
        Me.AH04PWS.Name = "AH04PWS"
        Me.AH04PWS.ReadOnly = True
        Me.AH04PWS.Size = New System.Drawing.Size(30, 24)
        Me.AH04PWS.TabIndex = 16
        Me.AH04PWS.TabStop = False
        Me.AH04PWS.Text = "00"
        Me.AH04PWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04AWM
        '
        Me.AH04AWM.BackColor = System.Drawing.Color.White
        Me.AH04AWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04AWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04AWM.ForeColor = System.Drawing.Color.Black
        Me.AH04AWM.Location = New System.Drawing.Point(3, 3)
        Me.AH04AWM.Name = "AH04AWM"
        Me.AH04AWM.ReadOnly = True
        Me.AH04AWM.Size = New System.Drawing.Size(26, 24)
        Me.AH04AWM.TabIndex = 14
        Me.AH04AWM.TabStop = False
        Me.AH04AWM.Text = "00"
        Me.AH04AWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04AWS
        '
        Me.AH04AWS.BackColor = System.Drawing.Color.White
        Me.AH04AWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04AWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04AWS.ForeColor = System.Drawing.Color.Black
        Me.AH04AWS.Location = New System.Drawing.Point(36, 3)
        Me.AH04AWS.Name = "AH04AWS"
        Me.AH04AWS.ReadOnly = True
        Me.AH04AWS.Size = New System.Drawing.Size(30, 24)
        Me.AH04AWS.TabIndex = 16
        Me.AH04AWS.TabStop = False
        Me.AH04AWS.Text = "00"
        Me.AH04AWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04AA
        '
        Me.AH04AA.BackColor = System.Drawing.Color.White
        Me.AH04AA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04AA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04AA.ForeColor = System.Drawing.Color.Black
        Me.AH04AA.Location = New System.Drawing.Point(3, 3)
        Me.AH04AA.Name = "AH04AA"
        Me.AH04AA.ReadOnly = True
        Me.AH04AA.Size = New System.Drawing.Size(32, 24)
        Me.AH04AA.TabIndex = 14
        Me.AH04AA.TabStop = False
        Me.AH04AA.Text = "00"
        Me.AH04AA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04TWS
        '
        Me.AH04TWS.BackColor = System.Drawing.Color.White
        Me.AH04TWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04TWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04TWS.ForeColor = System.Drawing.Color.Black
        Me.AH04TWS.Location = New System.Drawing.Point(133, 3)
        Me.AH04TWS.Name = "AH04TWS"
        Me.AH04TWS.ReadOnly = True
        Me.AH04TWS.Size = New System.Drawing.Size(30, 24)
        Me.AH04TWS.TabIndex = 16
        Me.AH04TWS.TabStop = False
        Me.AH04TWS.Text = "00"
        Me.AH04TWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04TWH
        '
        Me.AH04TWH.BackColor = System.Drawing.Color.White
        Me.AH04TWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04TWH.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04TWH.ForeColor = System.Drawing.Color.Black
        Me.AH04TWH.Location = New System.Drawing.Point(70, 3)
        Me.AH04TWH.Name = "AH04TWH"
        Me.AH04TWH.ReadOnly = True
        Me.AH04TWH.Size = New System.Drawing.Size(26, 24)
        Me.AH04TWH.TabIndex = 14
        Me.AH04TWH.TabStop = False
        Me.AH04TWH.Text = "00"
        Me.AH04TWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04TWM
        '
        Me.AH04TWM.BackColor = System.Drawing.Color.White
        Me.AH04TWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04TWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04TWM.ForeColor = System.Drawing.Color.Black
        Me.AH04TWM.Location = New System.Drawing.Point(102, 3)
        Me.AH04TWM.Name = "AH04TWM"
        Me.AH04TWM.ReadOnly = True
        Me.AH04TWM.Size = New System.Drawing.Size(26, 24)
        Me.AH04TWM.TabIndex = 18
        Me.AH04TWM.TabStop = False
        Me.AH04TWM.Text = "00"
        Me.AH04TWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04TWD
        '
        Me.AH04TWD.BackColor = System.Drawing.Color.White
        Me.AH04TWD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04TWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04TWD.ForeColor = System.Drawing.Color.Black
        Me.AH04TWD.Location = New System.Drawing.Point(3, 3)
        Me.AH04TWD.Name = "AH04TWD"
        Me.AH04TWD.ReadOnly = True
        Me.AH04TWD.Size = New System.Drawing.Size(59, 24)
        Me.AH04TWD.TabIndex = 22
        Me.AH04TWD.TabStop = False
        Me.AH04TWD.Text = "0000"
        Me.AH04TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04TC
        '
        Me.AH04TC.BackColor = System.Drawing.Color.White
        Me.AH04TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04TC.ForeColor = System.Drawing.Color.Black
        Me.AH04TC.Location = New System.Drawing.Point(3, 3)
        Me.AH04TC.Name = "AH04TC"
        Me.AH04TC.ReadOnly = True
        Me.AH04TC.Size = New System.Drawing.Size(87, 24)
        Me.AH04TC.TabIndex = 14
        Me.AH04TC.TabStop = False
        Me.AH04TC.Text = "000000"
        Me.AH04TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04TA
        '
        Me.AH04TA.BackColor = System.Drawing.Color.White
        Me.AH04TA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04TA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04TA.ForeColor = System.Drawing.Color.Black
        Me.AH04TA.Location = New System.Drawing.Point(3, 3)
        Me.AH04TA.Name = "AH04TA"
        Me.AH04TA.ReadOnly = True
        Me.AH04TA.Size = New System.Drawing.Size(87, 24)
        Me.AH04TA.TabIndex = 14
        Me.AH04TA.TabStop = False
        Me.AH04TA.Text = "00000"
        Me.AH04TA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04AAM
        '
        Me.AH04AAM.BackColor = System.Drawing.Color.White
        Me.AH04AAM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04AAM.ForeColor = System.Drawing.Color.Black
        Me.AH04AAM.Location = New System.Drawing.Point(3, 3)
        Me.AH04AAM.Name = "AH04AAM"
        Me.AH04AAM.ReadOnly = True
        Me.AH04AAM.Size = New System.Drawing.Size(26, 24)
        Me.AH04AAM.TabIndex = 14
        Me.AH04AAM.TabStop = False
        Me.AH04AAM.Text = "00"
        Me.AH04AAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04AAS
        '
        Me.AH04AAS.BackColor = System.Drawing.Color.White
        Me.AH04AAS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04AAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04AAS.ForeColor = System.Drawing.Color.Black
        Me.AH04AAS.Location = New System.Drawing.Point(36, 3)
        Me.AH04AAS.Name = "AH04AAS"
        Me.AH04AAS.ReadOnly = True
        Me.AH04AAS.Size = New System.Drawing.Size(30, 24)
        Me.AH04AAS.TabIndex = 16
        Me.AH04AAS.TabStop = False
        Me.AH04AAS.Text = "00"
        Me.AH04AAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04AC
        '
        Me.AH04AC.BackColor = System.Drawing.Color.White
        Me.AH04AC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04AC.ForeColor = System.Drawing.Color.Black
        Me.AH04AC.Location = New System.Drawing.Point(3, 3)
        Me.AH04AC.Name = "AH04AC"
        Me.AH04AC.ReadOnly = True
        Me.AH04AC.Size = New System.Drawing.Size(63, 24)
        Me.AH04AC.TabIndex = 14
        Me.AH04AC.TabStop = False
        Me.AH04AC.Text = "000"
        Me.AH04AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH04PC
        '
        Me.AH04PC.BackColor = System.Drawing.Color.White
        Me.AH04PC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH04PC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH04PC.ForeColor = System.Drawing.Color.Black
        Me.AH04PC.Location = New System.Drawing.Point(3, 3)
        Me.AH04PC.Name = "AH04PC"
        Me.AH04PC.ReadOnly = True
        Me.AH04PC.Size = New System.Drawing.Size(63, 24)
        Me.AH04PC.TabIndex = 14
        Me.AH04PC.TabStop = False
        Me.AH04PC.Text = "000"
        Me.AH04PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05PWM
        '
        Me.AH05PWM.BackColor = System.Drawing.Color.White
        Me.AH05PWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05PWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05PWM.ForeColor = System.Drawing.Color.Black
        Me.AH05PWM.Location = New System.Drawing.Point(3, 3)
        Me.AH05PWM.Name = "AH05PWM"
        Me.AH05PWM.ReadOnly = True
        Me.AH05PWM.Size = New System.Drawing.Size(26, 24)
        Me.AH05PWM.TabIndex = 14
        Me.AH05PWM.TabStop = False
        Me.AH05PWM.Text = "00"
        Me.AH05PWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05PWS
        '
        Me.AH05PWS.BackColor = System.Drawing.Color.White
        Me.AH05PWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05PWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05PWS.ForeColor = System.Drawing.Color.Black
        Me.AH05PWS.Location = New System.Drawing.Point(36, 3)
        Me.AH05PWS.Name = "AH05PWS"
        Me.AH05PWS.ReadOnly = True
        Me.AH05PWS.Size = New System.Drawing.Size(30, 24)
        Me.AH05PWS.TabIndex = 16
        Me.AH05PWS.TabStop = False
        Me.AH05PWS.Text = "00"
        Me.AH05PWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05AWM
        '
        Me.AH05AWM.BackColor = System.Drawing.Color.White
        Me.AH05AWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05AWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05AWM.ForeColor = System.Drawing.Color.Black
        Me.AH05AWM.Location = New System.Drawing.Point(3, 3)
        Me.AH05AWM.Name = "AH05AWM"
        Me.AH05AWM.ReadOnly = True
        Me.AH05AWM.Size = New System.Drawing.Size(26, 24)
        Me.AH05AWM.TabIndex = 14
        Me.AH05AWM.TabStop = False
        Me.AH05AWM.Text = "00"
        Me.AH05AWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05AWS
        '
        Me.AH05AWS.BackColor = System.Drawing.Color.White
        Me.AH05AWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05AWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05AWS.ForeColor = System.Drawing.Color.Black
        Me.AH05AWS.Location = New System.Drawing.Point(36, 3)
        Me.AH05AWS.Name = "AH05AWS"
        Me.AH05AWS.ReadOnly = True
        Me.AH05AWS.Size = New System.Drawing.Size(30, 24)
        Me.AH05AWS.TabIndex = 16
        Me.AH05AWS.TabStop = False
        Me.AH05AWS.Text = "00"
        Me.AH05AWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05AA
        '
        Me.AH05AA.BackColor = System.Drawing.Color.White
        Me.AH05AA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05AA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05AA.ForeColor = System.Drawing.Color.Black
        Me.AH05AA.Location = New System.Drawing.Point(3, 3)
        Me.AH05AA.Name = "AH05AA"
        Me.AH05AA.ReadOnly = True
        Me.AH05AA.Size = New System.Drawing.Size(32, 24)
        Me.AH05AA.TabIndex = 14
        Me.AH05AA.TabStop = False
        Me.AH05AA.Text = "00"
        Me.AH05AA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05TWS
        '
        Me.AH05TWS.BackColor = System.Drawing.Color.White
        Me.AH05TWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05TWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05TWS.ForeColor = System.Drawing.Color.Black
        Me.AH05TWS.Location = New System.Drawing.Point(133, 3)
        Me.AH05TWS.Name = "AH05TWS"
        Me.AH05TWS.ReadOnly = True
        Me.AH05TWS.Size = New System.Drawing.Size(30, 24)
        Me.AH05TWS.TabIndex = 16
        Me.AH05TWS.TabStop = False
        Me.AH05TWS.Text = "00"
        Me.AH05TWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05TWH
        '
        Me.AH05TWH.BackColor = System.Drawing.Color.White
        Me.AH05TWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05TWH.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05TWH.ForeColor = System.Drawing.Color.Black
        Me.AH05TWH.Location = New System.Drawing.Point(70, 3)
        Me.AH05TWH.Name = "AH05TWH"
        Me.AH05TWH.ReadOnly = True
        Me.AH05TWH.Size = New System.Drawing.Size(26, 24)
        Me.AH05TWH.TabIndex = 14
        Me.AH05TWH.TabStop = False
        Me.AH05TWH.Text = "00"
        Me.AH05TWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05TWM
        '
        Me.AH05TWM.BackColor = System.Drawing.Color.White
        Me.AH05TWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05TWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05TWM.ForeColor = System.Drawing.Color.Black
        Me.AH05TWM.Location = New System.Drawing.Point(102, 3)
        Me.AH05TWM.Name = "AH05TWM"
        Me.AH05TWM.ReadOnly = True
        Me.AH05TWM.Size = New System.Drawing.Size(26, 24)
        Me.AH05TWM.TabIndex = 18
        Me.AH05TWM.TabStop = False
        Me.AH05TWM.Text = "00"
        Me.AH05TWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05TWD
        '
        Me.AH05TWD.BackColor = System.Drawing.Color.White
        Me.AH05TWD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05TWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05TWD.ForeColor = System.Drawing.Color.Black
        Me.AH05TWD.Location = New System.Drawing.Point(3, 3)
        Me.AH05TWD.Name = "AH05TWD"
        Me.AH05TWD.ReadOnly = True
        Me.AH05TWD.Size = New System.Drawing.Size(59, 24)
        Me.AH05TWD.TabIndex = 22
        Me.AH05TWD.TabStop = False
        Me.AH05TWD.Text = "0000"
        Me.AH05TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05TC
        '
        Me.AH05TC.BackColor = System.Drawing.Color.White
        Me.AH05TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05TC.ForeColor = System.Drawing.Color.Black
        Me.AH05TC.Location = New System.Drawing.Point(3, 3)
        Me.AH05TC.Name = "AH05TC"
        Me.AH05TC.ReadOnly = True
        Me.AH05TC.Size = New System.Drawing.Size(87, 24)
        Me.AH05TC.TabIndex = 14
        Me.AH05TC.TabStop = False
        Me.AH05TC.Text = "000000"
        Me.AH05TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05TA
        '
        Me.AH05TA.BackColor = System.Drawing.Color.White
        Me.AH05TA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05TA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05TA.ForeColor = System.Drawing.Color.Black
        Me.AH05TA.Location = New System.Drawing.Point(3, 3)
        Me.AH05TA.Name = "AH05TA"
        Me.AH05TA.ReadOnly = True
        Me.AH05TA.Size = New System.Drawing.Size(87, 24)
        Me.AH05TA.TabIndex = 14
        Me.AH05TA.TabStop = False
        Me.AH05TA.Text = "00000"
        Me.AH05TA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05AAM
        '
        Me.AH05AAM.BackColor = System.Drawing.Color.White
        Me.AH05AAM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05AAM.ForeColor = System.Drawing.Color.Black
        Me.AH05AAM.Location = New System.Drawing.Point(3, 3)
        Me.AH05AAM.Name = "AH05AAM"
        Me.AH05AAM.ReadOnly = True
        Me.AH05AAM.Size = New System.Drawing.Size(26, 24)
        Me.AH05AAM.TabIndex = 14
        Me.AH05AAM.TabStop = False
        Me.AH05AAM.Text = "00"
        Me.AH05AAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05AAS
        '
        Me.AH05AAS.BackColor = System.Drawing.Color.White
        Me.AH05AAS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05AAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05AAS.ForeColor = System.Drawing.Color.Black
        Me.AH05AAS.Location = New System.Drawing.Point(36, 3)
        Me.AH05AAS.Name = "AH05AAS"
        Me.AH05AAS.ReadOnly = True
        Me.AH05AAS.Size = New System.Drawing.Size(30, 24)
        Me.AH05AAS.TabIndex = 16
        Me.AH05AAS.TabStop = False
        Me.AH05AAS.Text = "00"
        Me.AH05AAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05AC
        '
        Me.AH05AC.BackColor = System.Drawing.Color.White
        Me.AH05AC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05AC.ForeColor = System.Drawing.Color.Black
        Me.AH05AC.Location = New System.Drawing.Point(3, 3)
        Me.AH05AC.Name = "AH05AC"
        Me.AH05AC.ReadOnly = True
        Me.AH05AC.Size = New System.Drawing.Size(63, 24)
        Me.AH05AC.TabIndex = 14
        Me.AH05AC.TabStop = False
        Me.AH05AC.Text = "000"
        Me.AH05AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05PC
        '
        Me.AH05PC.BackColor = System.Drawing.Color.White
        Me.AH05PC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05PC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05PC.ForeColor = System.Drawing.Color.Black
        Me.AH05PC.Location = New System.Drawing.Point(3, 3)
        Me.AH05PC.Name = "AH05PC"
        Me.AH05PC.ReadOnly = True
        Me.AH05PC.Size = New System.Drawing.Size(63, 24)
        Me.AH05PC.TabIndex = 14
        Me.AH05PC.TabStop = False
        Me.AH05PC.Text = "000"
        Me.AH05PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH05PA
        '
        Me.AH05PA.BackColor = System.Drawing.Color.White
        Me.AH05PA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH05PA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH05PA.ForeColor = System.Drawing.Color.Black
        Me.AH05PA.Location = New System.Drawing.Point(3, 3)
        Me.AH05PA.Name = "AH05PA"
        Me.AH05PA.ReadOnly = True
        Me.AH05PA.Size = New System.Drawing.Size(63, 24)
        Me.AH05PA.TabIndex = 14
        Me.AH05PA.TabStop = False
        Me.AH05PA.Text = "000"
        Me.AH05PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06PWM
        '
        Me.AH06PWM.BackColor = System.Drawing.Color.White
        Me.AH06PWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06PWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06PWM.ForeColor = System.Drawing.Color.Black
        Me.AH06PWM.Location = New System.Drawing.Point(3, 3)
        Me.AH06PWM.Name = "AH06PWM"
        Me.AH06PWM.ReadOnly = True
        Me.AH06PWM.Size = New System.Drawing.Size(26, 24)
        Me.AH06PWM.TabIndex = 14
        Me.AH06PWM.TabStop = False
        Me.AH06PWM.Text = "00"
        Me.AH06PWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06PWS
        '
        Me.AH06PWS.BackColor = System.Drawing.Color.White
        Me.AH06PWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06PWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06PWS.ForeColor = System.Drawing.Color.Black
        Me.AH06PWS.Location = New System.Drawing.Point(36, 3)
        Me.AH06PWS.Name = "AH06PWS"
        Me.AH06PWS.ReadOnly = True
        Me.AH06PWS.Size = New System.Drawing.Size(30, 24)
        Me.AH06PWS.TabIndex = 16
        Me.AH06PWS.TabStop = False
        Me.AH06PWS.Text = "00"
        Me.AH06PWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06AWM
        '
        Me.AH06AWM.BackColor = System.Drawing.Color.White
        Me.AH06AWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06AWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06AWM.ForeColor = System.Drawing.Color.Black
        Me.AH06AWM.Location = New System.Drawing.Point(3, 3)
        Me.AH06AWM.Name = "AH06AWM"
        Me.AH06AWM.ReadOnly = True
        Me.AH06AWM.Size = New System.Drawing.Size(26, 24)
        Me.AH06AWM.TabIndex = 14
        Me.AH06AWM.TabStop = False
        Me.AH06AWM.Text = "00"
        Me.AH06AWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06AWS
        '
        Me.AH06AWS.BackColor = System.Drawing.Color.White
        Me.AH06AWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06AWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06AWS.ForeColor = System.Drawing.Color.Black
        Me.AH06AWS.Location = New System.Drawing.Point(36, 3)
        Me.AH06AWS.Name = "AH06AWS"
        Me.AH06AWS.ReadOnly = True
        Me.AH06AWS.Size = New System.Drawing.Size(30, 24)
        Me.AH06AWS.TabIndex = 16
        Me.AH06AWS.TabStop = False
        Me.AH06AWS.Text = "00"
        Me.AH06AWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06AA
        '
        Me.AH06AA.BackColor = System.Drawing.Color.White
        Me.AH06AA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06AA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06AA.ForeColor = System.Drawing.Color.Black
        Me.AH06AA.Location = New System.Drawing.Point(3, 3)
        Me.AH06AA.Name = "AH06AA"
        Me.AH06AA.ReadOnly = True
        Me.AH06AA.Size = New System.Drawing.Size(32, 24)
        Me.AH06AA.TabIndex = 14
        Me.AH06AA.TabStop = False
        Me.AH06AA.Text = "00"
        Me.AH06AA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06TWS
        '
        Me.AH06TWS.BackColor = System.Drawing.Color.White
        Me.AH06TWS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06TWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06TWS.ForeColor = System.Drawing.Color.Black
        Me.AH06TWS.Location = New System.Drawing.Point(133, 3)
        Me.AH06TWS.Name = "AH06TWS"
        Me.AH06TWS.ReadOnly = True
        Me.AH06TWS.Size = New System.Drawing.Size(30, 24)
        Me.AH06TWS.TabIndex = 16
        Me.AH06TWS.TabStop = False
        Me.AH06TWS.Text = "00"
        Me.AH06TWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06TWH
        '
        Me.AH06TWH.BackColor = System.Drawing.Color.White
        Me.AH06TWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06TWH.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06TWH.ForeColor = System.Drawing.Color.Black
        Me.AH06TWH.Location = New System.Drawing.Point(70, 3)
        Me.AH06TWH.Name = "AH06TWH"
        Me.AH06TWH.ReadOnly = True
        Me.AH06TWH.Size = New System.Drawing.Size(26, 24)
        Me.AH06TWH.TabIndex = 14
        Me.AH06TWH.TabStop = False
        Me.AH06TWH.Text = "00"
        Me.AH06TWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06TWM
        '
        Me.AH06TWM.BackColor = System.Drawing.Color.White
        Me.AH06TWM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06TWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06TWM.ForeColor = System.Drawing.Color.Black
        Me.AH06TWM.Location = New System.Drawing.Point(102, 3)
        Me.AH06TWM.Name = "AH06TWM"
        Me.AH06TWM.ReadOnly = True
        Me.AH06TWM.Size = New System.Drawing.Size(26, 24)
        Me.AH06TWM.TabIndex = 18
        Me.AH06TWM.TabStop = False
        Me.AH06TWM.Text = "00"
        Me.AH06TWM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06TWD
        '
        Me.AH06TWD.BackColor = System.Drawing.Color.White
        Me.AH06TWD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06TWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06TWD.ForeColor = System.Drawing.Color.Black
        Me.AH06TWD.Location = New System.Drawing.Point(3, 3)
        Me.AH06TWD.Name = "AH06TWD"
        Me.AH06TWD.ReadOnly = True
        Me.AH06TWD.Size = New System.Drawing.Size(59, 24)
        Me.AH06TWD.TabIndex = 22
        Me.AH06TWD.TabStop = False
        Me.AH06TWD.Text = "0000"
        Me.AH06TWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06TC
        '
        Me.AH06TC.BackColor = System.Drawing.Color.White
        Me.AH06TC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06TC.ForeColor = System.Drawing.Color.Black
        Me.AH06TC.Location = New System.Drawing.Point(3, 3)
        Me.AH06TC.Name = "AH06TC"
        Me.AH06TC.ReadOnly = True
        Me.AH06TC.Size = New System.Drawing.Size(97, 24)
        Me.AH06TC.TabIndex = 14
        Me.AH06TC.TabStop = False
        Me.AH06TC.Text = "0000000"
        Me.AH06TC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06TA
        '
        Me.AH06TA.BackColor = System.Drawing.Color.White
        Me.AH06TA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06TA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06TA.ForeColor = System.Drawing.Color.Black
        Me.AH06TA.Location = New System.Drawing.Point(3, 3)
        Me.AH06TA.Name = "AH06TA"
        Me.AH06TA.ReadOnly = True
        Me.AH06TA.Size = New System.Drawing.Size(97, 24)
        Me.AH06TA.TabIndex = 14
        Me.AH06TA.TabStop = False
        Me.AH06TA.Text = "000000"
        Me.AH06TA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06AAM
        '
        Me.AH06AAM.BackColor = System.Drawing.Color.White
        Me.AH06AAM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06AAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06AAM.ForeColor = System.Drawing.Color.Black
        Me.AH06AAM.Location = New System.Drawing.Point(3, 3)
        Me.AH06AAM.Name = "AH06AAM"
        Me.AH06AAM.ReadOnly = True
        Me.AH06AAM.Size = New System.Drawing.Size(26, 24)
        Me.AH06AAM.TabIndex = 14
        Me.AH06AAM.TabStop = False
        Me.AH06AAM.Text = "00"
        Me.AH06AAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06AAS
        '
        Me.AH06AAS.BackColor = System.Drawing.Color.White
        Me.AH06AAS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06AAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06AAS.ForeColor = System.Drawing.Color.Black
        Me.AH06AAS.Location = New System.Drawing.Point(36, 3)
        Me.AH06AAS.Name = "AH06AAS"
        Me.AH06AAS.ReadOnly = True
        Me.AH06AAS.Size = New System.Drawing.Size(30, 24)
        Me.AH06AAS.TabIndex = 16
        Me.AH06AAS.TabStop = False
        Me.AH06AAS.Text = "00"
        Me.AH06AAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06AC
        '
        Me.AH06AC.BackColor = System.Drawing.Color.White
        Me.AH06AC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06AC.ForeColor = System.Drawing.Color.Black
        Me.AH06AC.Location = New System.Drawing.Point(3, 3)
        Me.AH06AC.Name = "AH06AC"
        Me.AH06AC.ReadOnly = True
        Me.AH06AC.Size = New System.Drawing.Size(63, 24)
        Me.AH06AC.TabIndex = 14
        Me.AH06AC.TabStop = False
        Me.AH06AC.Text = "000"
        Me.AH06AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06PC
        '
        Me.AH06PC.BackColor = System.Drawing.Color.White
        Me.AH06PC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06PC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06PC.ForeColor = System.Drawing.Color.Black
        Me.AH06PC.Location = New System.Drawing.Point(3, 3)
        Me.AH06PC.Name = "AH06PC"
        Me.AH06PC.ReadOnly = True
        Me.AH06PC.Size = New System.Drawing.Size(63, 24)
        Me.AH06PC.TabIndex = 14
        Me.AH06PC.TabStop = False
        Me.AH06PC.Text = "000"
        Me.AH06PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH06PA
        '
        Me.AH06PA.BackColor = System.Drawing.Color.White
        Me.AH06PA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AH06PA.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AH06PA.ForeColor = System.Drawing.Color.Black
        Me.AH06PA.Location = New System.Drawing.Point(3, 3)
        Me.AH06PA.Name = "AH06PA"
        Me.AH06PA.ReadOnly = True
        Me.AH06PA.Size = New System.Drawing.Size(63, 24)
        Me.AH06PA.TabIndex = 14
        Me.AH06PA.TabStop = False
        Me.AH06PA.Text = "000"
        Me.AH06PA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.Server1)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(10, 36)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(793, 349)
        Me.TabControl1.TabIndex = 178
        '
        'Server1
        '
        Me.Server1.Controls.Add(Me.OutGR)
        Me.Server1.Controls.Add(Me.CMDbox)
        Me.Server1.Controls.Add(Me.Demomode)
        Me.Server1.Controls.Add(Me.Label14)
        Me.Server1.Controls.Add(Me.Mainlog)
        Me.Server1.Controls.Add(Me.StatusBox)
        Me.Server1.Controls.Add(Me.WrapBox)
        Me.Server1.Controls.Add(Me.ThBox)
        Me.Server1.Location = New System.Drawing.Point(4, 25)
        Me.Server1.Name = "Server1"
        Me.Server1.Size = New System.Drawing.Size(785, 320)
        Me.Server1.TabIndex = 3
        Me.Server1.Text = "iQM"
        '
        'OutGR
        '
        Me.OutGR.BackColor = System.Drawing.Color.Transparent
        Me.OutGR.Controls.Add(Me.Label46)
        Me.OutGR.Controls.Add(Me.Button2)
        Me.OutGR.Controls.Add(Me.Label43)
        Me.OutGR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutGR.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutGR.ForeColor = System.Drawing.Color.Black
        Me.OutGR.Location = New System.Drawing.Point(418, 174)
        Me.OutGR.Name = "OutGR"
        Me.OutGR.Size = New System.Drawing.Size(128, 129)
        Me.OutGR.TabIndex = 209
        Me.OutGR.TabStop = False
        Me.OutGR.Text = "Outbound"
        Me.OutGR.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(32, 57)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(65, 15)
        Me.Label46.TabIndex = 144
        Me.Label46.Text = "Campaign"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DimGray
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(6, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 24)
        Me.Button2.TabIndex = 141
        Me.Button2.Text = "Delete"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(6, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 15)
        Me.Label43.TabIndex = 143
        Me.Label43.Text = "Campaign"
        '
        'CMDbox
        '
        Me.CMDbox.BackColor = System.Drawing.Color.Transparent
        Me.CMDbox.Controls.Add(Me.DumTHD)
        Me.CMDbox.Controls.Add(Me.Label39)
        Me.CMDbox.Controls.Add(Me.DumpCBR)
        Me.CMDbox.Controls.Add(Me.LstHour)
        Me.CMDbox.Controls.Add(Me.LabelMail)
        Me.CMDbox.Controls.Add(Me.LabelExAgent)
        Me.CMDbox.Controls.Add(Me.DumpWQ)
        Me.CMDbox.Controls.Add(Me.DumpStat)
        Me.CMDbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CMDbox.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDbox.ForeColor = System.Drawing.Color.Black
        Me.CMDbox.Location = New System.Drawing.Point(418, 30)
        Me.CMDbox.Name = "CMDbox"
        Me.CMDbox.Size = New System.Drawing.Size(222, 129)
        Me.CMDbox.TabIndex = 143
        Me.CMDbox.TabStop = False
        Me.CMDbox.Text = "email"
        '
        'DumTHD
        '
        Me.DumTHD.BackColor = System.Drawing.Color.DimGray
        Me.DumTHD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DumTHD.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DumTHD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DumTHD.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!)
        Me.DumTHD.ForeColor = System.Drawing.Color.White
        Me.DumTHD.Location = New System.Drawing.Point(142, 95)
        Me.DumTHD.Name = "DumTHD"
        Me.DumTHD.Size = New System.Drawing.Size(71, 24)
        Me.DumTHD.TabIndex = 212
        Me.DumTHD.Text = "Thresh."
        Me.DumTHD.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(-7, 99)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(66, 17)
        Me.Label39.TabIndex = 211
        Me.Label39.Text = "Log"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DumpCBR
        '
        Me.DumpCBR.BackColor = System.Drawing.Color.DimGray
        Me.DumpCBR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DumpCBR.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DumpCBR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DumpCBR.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!)
        Me.DumpCBR.ForeColor = System.Drawing.Color.White
        Me.DumpCBR.Location = New System.Drawing.Point(65, 95)
        Me.DumpCBR.Name = "DumpCBR"
        Me.DumpCBR.Size = New System.Drawing.Size(71, 24)
        Me.DumpCBR.TabIndex = 210
        Me.DumpCBR.Text = "CBR"
        Me.DumpCBR.UseVisualStyleBackColor = False
        Me.DumpCBR.Visible = False
        '
        'LstHour
        '
        Me.LstHour.BackColor = System.Drawing.Color.DimGray
        Me.LstHour.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LstHour.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.LstHour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LstHour.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstHour.ForeColor = System.Drawing.Color.White
        Me.LstHour.Location = New System.Drawing.Point(65, 35)
        Me.LstHour.Name = "LstHour"
        Me.LstHour.Size = New System.Drawing.Size(71, 24)
        End Sub
    End Class
