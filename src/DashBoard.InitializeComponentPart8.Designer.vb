Partial Class DashBoard
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(731, 188)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox2.TabIndex = 198
        Me.PictureBox2.TabStop = False
        '
        'GespAN
        '
        Me.GespAN.BackColor = System.Drawing.Color.Transparent
        Me.GespAN.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GespAN.ForeColor = System.Drawing.Color.Green
        Me.GespAN.Location = New System.Drawing.Point(660, 211)
        Me.GespAN.Name = "GespAN"
        Me.GespAN.Size = New System.Drawing.Size(65, 21)
        Me.GespAN.TabIndex = 197
        Me.GespAN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GespVE
        '
        Me.GespVE.BackColor = System.Drawing.Color.Transparent
        Me.GespVE.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GespVE.ForeColor = System.Drawing.Color.Red
        Me.GespVE.Location = New System.Drawing.Point(660, 234)
        Me.GespVE.Name = "GespVE"
        Me.GespVE.Size = New System.Drawing.Size(65, 21)
        Me.GespVE.TabIndex = 196
        Me.GespVE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GespDS
        '
        Me.GespDS.BackColor = System.Drawing.Color.Transparent
        Me.GespDS.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GespDS.ForeColor = System.Drawing.Color.Black
        Me.GespDS.Location = New System.Drawing.Point(660, 188)
        Me.GespDS.Name = "GespDS"
        Me.GespDS.Size = New System.Drawing.Size(65, 21)
        Me.GespDS.TabIndex = 195
        Me.GespDS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(137, 220)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(30, 16)
        Me.Label47.TabIndex = 190
        Me.Label47.Text = "Nr."
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label47.Visible = False
        '
        'PB2unit
        '
        Me.PB2unit.BackColor = System.Drawing.Color.Transparent
        Me.PB2unit.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB2unit.ForeColor = System.Drawing.Color.Black
        Me.PB2unit.Location = New System.Drawing.Point(18, 530)
        Me.PB2unit.Name = "PB2unit"
        Me.PB2unit.Size = New System.Drawing.Size(35, 16)
        Me.PB2unit.TabIndex = 186
        Me.PB2unit.Text = "Sec."
        Me.PB2unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PB2unit.Visible = False
        '
        'PB2_Peak
        '
        Me.PB2_Peak.BackColor = System.Drawing.Color.Transparent
        Me.PB2_Peak.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB2_Peak.ForeColor = System.Drawing.Color.Black
        Me.PB2_Peak.Location = New System.Drawing.Point(47, 467)
        Me.PB2_Peak.Name = "PB2_Peak"
        Me.PB2_Peak.Size = New System.Drawing.Size(120, 25)
        Me.PB2_Peak.TabIndex = 182
        Me.PB2_Peak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(151, 290)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(16, 16)
        Me.Label45.TabIndex = 181
        Me.Label45.Text = "0"
        '
        'SP1Wochentag
        '
        Me.SP1Wochentag.BackColor = System.Drawing.Color.Transparent
        Me.SP1Wochentag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SP1Wochentag.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SP1Wochentag.ForeColor = System.Drawing.Color.Black
        Me.SP1Wochentag.Location = New System.Drawing.Point(383, 532)
        Me.SP1Wochentag.Name = "SP1Wochentag"
        Me.SP1Wochentag.Size = New System.Drawing.Size(175, 16)
        Me.SP1Wochentag.TabIndex = 178
        Me.SP1Wochentag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SP1Wochentag.Visible = False
        '
        'ZurD
        '
        Me.ZurD.BackColor = System.Drawing.Color.DimGray
        Me.ZurD.BackgroundImage = Global.telbeZa.My.Resources.Resources.ic_nav_down
        Me.ZurD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ZurD.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ZurD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.ZurD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ZurD.ForeColor = System.Drawing.Color.White
        Me.ZurD.Location = New System.Drawing.Point(21, 135)
        Me.ZurD.Name = "ZurD"
        Me.ZurD.Size = New System.Drawing.Size(20, 22)
        Me.ZurD.TabIndex = 177
        Me.ZurD.UseVisualStyleBackColor = False
        '
        'VorT
        '
        Me.VorT.BackColor = System.Drawing.Color.DimGray
        Me.VorT.BackgroundImage = Global.telbeZa.My.Resources.Resources.ic_nav_up
        Me.VorT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.VorT.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.VorT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.VorT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VorT.ForeColor = System.Drawing.Color.White
        Me.VorT.Location = New System.Drawing.Point(21, 87)
        Me.VorT.Name = "VorT"
        Me.VorT.Size = New System.Drawing.Size(20, 22)
        Me.VorT.TabIndex = 176
        Me.VorT.UseVisualStyleBackColor = False
        '
        'PB1geP
        '
        Me.PB1geP.BackColor = System.Drawing.Color.Transparent
        Me.PB1geP.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB1geP.ForeColor = System.Drawing.Color.Black
        Me.PB1geP.Location = New System.Drawing.Point(731, 106)
        Me.PB1geP.Name = "PB1geP"
        Me.PB1geP.Size = New System.Drawing.Size(59, 21)
        Me.PB1geP.TabIndex = 168
        Me.PB1geP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PB1miP
        '
        Me.PB1miP.BackColor = System.Drawing.Color.Transparent
        Me.PB1miP.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB1miP.ForeColor = System.Drawing.Color.Red
        Me.PB1miP.Location = New System.Drawing.Point(731, 154)
        Me.PB1miP.Name = "PB1miP"
        Me.PB1miP.Size = New System.Drawing.Size(59, 21)
        Me.PB1miP.TabIndex = 167
        Me.PB1miP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PB1beP
        '
        Me.PB1beP.BackColor = System.Drawing.Color.Transparent
        Me.PB1beP.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB1beP.ForeColor = System.Drawing.Color.Green
        Me.PB1beP.Location = New System.Drawing.Point(731, 130)
        Me.PB1beP.Name = "PB1beP"
        Me.PB1beP.Size = New System.Drawing.Size(59, 21)
        Me.PB1beP.TabIndex = 166
        Me.PB1beP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PB1missed
        '
        Me.PB1missed.BackColor = System.Drawing.Color.Transparent
        Me.PB1missed.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB1missed.ForeColor = System.Drawing.Color.Red
        Me.PB1missed.Location = New System.Drawing.Point(660, 154)
        Me.PB1missed.Name = "PB1missed"
        Me.PB1missed.Size = New System.Drawing.Size(65, 21)
        Me.PB1missed.TabIndex = 165
        Me.PB1missed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PB1beantw
        '
        Me.PB1beantw.BackColor = System.Drawing.Color.Transparent
        Me.PB1beantw.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB1beantw.ForeColor = System.Drawing.Color.Green
        Me.PB1beantw.Location = New System.Drawing.Point(660, 130)
        Me.PB1beantw.Name = "PB1beantw"
        Me.PB1beantw.Size = New System.Drawing.Size(65, 21)
        Me.PB1beantw.TabIndex = 164
        Me.PB1beantw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PB1Gesp
        '
        Me.PB1Gesp.BackColor = System.Drawing.Color.Transparent
        Me.PB1Gesp.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB1Gesp.ForeColor = System.Drawing.Color.Black
        Me.PB1Gesp.Location = New System.Drawing.Point(660, 106)
        Me.PB1Gesp.Name = "PB1Gesp"
        Me.PB1Gesp.Size = New System.Drawing.Size(65, 21)
        Me.PB1Gesp.TabIndex = 163
        Me.PB1Gesp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Fjahr
        '
        Me.Fjahr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fjahr.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fjahr.Location = New System.Drawing.Point(76, 111)
        Me.Fjahr.MaxLength = 4
        Me.Fjahr.Name = "Fjahr"
        Me.Fjahr.Size = New System.Drawing.Size(36, 22)
        Me.Fjahr.TabIndex = 3
        Me.Fjahr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Fmonat
        '
        Me.Fmonat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fmonat.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fmonat.Location = New System.Drawing.Point(47, 111)
        Me.Fmonat.MaxLength = 2
        Me.Fmonat.Name = "Fmonat"
        Me.Fmonat.Size = New System.Drawing.Size(20, 22)
        Me.Fmonat.TabIndex = 2
        Me.Fmonat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(66, 111)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(13, 16)
        Me.Label44.TabIndex = 161
        Me.Label44.Text = "/"
        '
        'HeuteDatum
        '
        Me.HeuteDatum.BackColor = System.Drawing.Color.Transparent
        Me.HeuteDatum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HeuteDatum.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeuteDatum.ForeColor = System.Drawing.Color.Black
        Me.HeuteDatum.Location = New System.Drawing.Point(6, 510)
        Me.HeuteDatum.Name = "HeuteDatum"
        Me.HeuteDatum.Size = New System.Drawing.Size(103, 22)
        Me.HeuteDatum.TabIndex = 160
        Me.HeuteDatum.Text = "05/01/2022"
        Me.HeuteDatum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HeuteDatum.Visible = False
        '
        'StatDatum
        '
        Me.StatDatum.BackColor = System.Drawing.Color.Transparent
        Me.StatDatum.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatDatum.ForeColor = System.Drawing.Color.Black
        Me.StatDatum.Location = New System.Drawing.Point(21, 549)
        Me.StatDatum.Name = "StatDatum"
        Me.StatDatum.Size = New System.Drawing.Size(328, 16)
        Me.StatDatum.TabIndex = 159
        Me.StatDatum.Text = "-"
        Me.StatDatum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StatDatum.Visible = False
        '
        'PB1_Peak
        '
        Me.PB1_Peak.BackColor = System.Drawing.Color.Transparent
        Me.PB1_Peak.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB1_Peak.ForeColor = System.Drawing.Color.Black
        Me.PB1_Peak.Location = New System.Drawing.Point(113, 52)
        Me.PB1_Peak.Name = "PB1_Peak"
        Me.PB1_Peak.Size = New System.Drawing.Size(54, 25)
        Me.PB1_Peak.TabIndex = 156
        Me.PB1_Peak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(151, 239)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 16)
        Me.Label42.TabIndex = 155
        Me.Label42.Text = "0"
        '
        'PB1_Label
        '
        Me.PB1_Label.AutoSize = True
        Me.PB1_Label.BackColor = System.Drawing.Color.Transparent
        Me.PB1_Label.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB1_Label.ForeColor = System.Drawing.Color.Black
        Me.PB1_Label.Location = New System.Drawing.Point(168, 263)
        Me.PB1_Label.Name = "PB1_Label"
        Me.PB1_Label.Size = New System.Drawing.Size(504, 16)
        Me.PB1_Label.TabIndex = 154
        Me.PB1_Label.Text = "07      08      09      10      11      12      13      14      15      16      17 " & _
    "     18      19"
        '
        'Ftag
        '
        Me.Ftag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ftag.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ftag.Location = New System.Drawing.Point(21, 111)
        Me.Ftag.MaxLength = 2
        Me.Ftag.Name = "Ftag"
        Me.Ftag.Size = New System.Drawing.Size(20, 22)
        Me.Ftag.TabIndex = 1
        Me.Ftag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(38, 111)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 16)
        Me.Label48.TabIndex = 145
        Me.Label48.Text = "/"
        '
        'Suppi
        '
        Me.Suppi.Controls.Add(Me.GroupBox5)
        Me.Suppi.Controls.Add(Me.GroupBox4)
        Me.Suppi.Controls.Add(Me.GroupBox3)
        Me.Suppi.Controls.Add(Me.GroupBox2)
        Me.Suppi.Controls.Add(Me.GroupBox1)
        Me.Suppi.Controls.Add(Me.PBtime)
        Me.Suppi.Controls.Add(Me.PBCalls)
        Me.Suppi.Controls.Add(Me.PBtot)
        Me.Suppi.Controls.Add(Me.PBmis)
        Me.Suppi.Controls.Add(Me.PBpeak)
        Me.Suppi.Controls.Add(Me.PBagt)
        Me.Suppi.Controls.Add(Me.PBans)
        Me.Suppi.Controls.Add(Me.SuL0GB)
        Me.Suppi.Location = New System.Drawing.Point(1685, 588)
        Me.Suppi.Name = "Suppi"
        Me.Suppi.Size = New System.Drawing.Size(815, 566)
        Me.Suppi.TabIndex = 219
        Me.Suppi.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Pstat5)
        Me.GroupBox5.Controls.Add(Me.SuL5ad)
        Me.GroupBox5.Controls.Add(Me.Nst5)
        Me.GroupBox5.Controls.Add(Me.SuL5pg)
        Me.GroupBox5.Controls.Add(Me.SuL5tcm)
        Me.GroupBox5.Controls.Add(Me.SuL5pm)
        Me.GroupBox5.Controls.Add(Me.SuP5bar)
        Me.GroupBox5.Controls.Add(Me.Label118)
        Me.GroupBox5.Controls.Add(Me.SuL5cm)
        Me.GroupBox5.Controls.Add(Me.PictureBox29)
        Me.GroupBox5.Controls.Add(Me.SuV5ag)
        Me.GroupBox5.Controls.Add(Me.SuL5lab)
        Me.GroupBox5.Controls.Add(Me.PictureBox30)
        Me.GroupBox5.Controls.Add(Me.SuL5at)
        Me.GroupBox5.Controls.Add(Me.SuL5ct)
        Me.GroupBox5.Controls.Add(Me.SuL5cg)
        Me.GroupBox5.Controls.Add(Me.PictureBox31)
        Me.GroupBox5.Controls.Add(Me.SuL5peak)
        Me.GroupBox5.Controls.Add(Me.SuL5cw)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(681, 7)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(127, 544)
        Me.GroupBox5.TabIndex = 200
        Me.GroupBox5.TabStop = False
        '
        'Pstat5
        '
        Me.Pstat5.BackColor = System.Drawing.Color.Transparent
        Me.Pstat5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pstat5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pstat5.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pstat5.Location = New System.Drawing.Point(38, 208)
        Me.Pstat5.Name = "Pstat5"
        Me.Pstat5.Size = New System.Drawing.Size(83, 27)
        Me.Pstat5.TabIndex = 202
        Me.Pstat5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pstat5.Visible = False
        '
        'SuL5ad
        '
        Me.SuL5ad.BackColor = System.Drawing.Color.White
        Me.SuL5ad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5ad.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5ad.ForeColor = System.Drawing.Color.Black
        Me.SuL5ad.Location = New System.Drawing.Point(45, 209)
        Me.SuL5ad.Name = "SuL5ad"
        Me.SuL5ad.Size = New System.Drawing.Size(38, 24)
        Me.SuL5ad.TabIndex = 190
        Me.SuL5ad.Text = "0"
        Me.SuL5ad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nst5
        '
        Me.Nst5.BackColor = System.Drawing.Color.Transparent
        Me.Nst5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Nst5.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nst5.Location = New System.Drawing.Point(3, 209)
        Me.Nst5.Name = "Nst5"
        Me.Nst5.Size = New System.Drawing.Size(40, 24)
        Me.Nst5.TabIndex = 199
        Me.Nst5.Text = "-"
        Me.Nst5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SuL5pg
        '
        Me.SuL5pg.BackColor = System.Drawing.Color.LightGray
        Me.SuL5pg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5pg.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5pg.Location = New System.Drawing.Point(64, 141)
        Me.SuL5pg.Name = "SuL5pg"
        Me.SuL5pg.Size = New System.Drawing.Size(56, 31)
        Me.SuL5pg.TabIndex = 195
        Me.SuL5pg.Text = "0%"
        Me.SuL5pg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuL5tcm
        '
        Me.SuL5tcm.BackColor = System.Drawing.Color.Transparent
        Me.SuL5tcm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5tcm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5tcm.Location = New System.Drawing.Point(6, 80)
        Me.SuL5tcm.Name = "SuL5tcm"
        Me.SuL5tcm.Size = New System.Drawing.Size(114, 21)
        Me.SuL5tcm.TabIndex = 197
        Me.SuL5tcm.Text = "00:00:00"
        Me.SuL5tcm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuL5pm
        '
        Me.SuL5pm.BackColor = System.Drawing.Color.LightGray
        Me.SuL5pm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5pm.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5pm.Location = New System.Drawing.Point(64, 169)
        Me.SuL5pm.Name = "SuL5pm"
        Me.SuL5pm.Size = New System.Drawing.Size(56, 31)
        Me.SuL5pm.TabIndex = 194
        Me.SuL5pm.Text = "0%"
        Me.SuL5pm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuP5bar
        '
        Me.SuP5bar.BackColor = System.Drawing.SystemColors.Control
        Me.SuP5bar.ForeColor = System.Drawing.Color.Green
        Me.SuP5bar.Location = New System.Drawing.Point(6, 59)
        Me.SuP5bar.MarqueeAnimationSpeed = 1
        Me.SuP5bar.Name = "SuP5bar"
        Me.SuP5bar.Size = New System.Drawing.Size(114, 16)
        Me.SuP5bar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.SuP5bar.TabIndex = 192
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label118.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(4, 40)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(32, 21)
        Me.Label118.TabIndex = 192
        Me.Label118.Text = "0"
        '
        'SuL5cm
        '
        Me.SuL5cm.BackColor = System.Drawing.Color.LightGray
        Me.SuL5cm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5cm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5cm.ForeColor = System.Drawing.Color.Red
        Me.SuL5cm.Location = New System.Drawing.Point(6, 169)
        Me.SuL5cm.Name = "SuL5cm"
        Me.SuL5cm.Size = New System.Drawing.Size(53, 31)
        Me.SuL5cm.TabIndex = 2
        Me.SuL5cm.Text = "0"
        Me.SuL5cm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox29.Location = New System.Drawing.Point(124, 9)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox29.TabIndex = 186
        Me.PictureBox29.TabStop = False
        '
        'SuV5ag
        '
        Me.SuV5ag.BackColor = System.Drawing.SystemColors.Control
        Me.SuV5ag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SuV5ag.Font = New System.Drawing.Font("Consolas", 8.25!)
        Me.SuV5ag.Location = New System.Drawing.Point(2, 235)
        Me.SuV5ag.Name = "SuV5ag"
        Me.SuV5ag.Size = New System.Drawing.Size(124, 258)
        Me.SuV5ag.TabIndex = 183
        Me.SuV5ag.UseCompatibleStateImageBehavior = False
        '
        'SuL5lab
        '
        Me.SuL5lab.BackColor = System.Drawing.Color.White
        Me.SuL5lab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5lab.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SuL5lab.Location = New System.Drawing.Point(9, 512)
        Me.SuL5lab.Name = "SuL5lab"
        Me.SuL5lab.Size = New System.Drawing.Size(109, 24)
        Me.SuL5lab.TabIndex = 182
        Me.SuL5lab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox30.Location = New System.Drawing.Point(0, 9)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox30.TabIndex = 187
        Me.PictureBox30.TabStop = False
        '
        'SuL5at
        '
        Me.SuL5at.BackColor = System.Drawing.Color.Transparent
        Me.SuL5at.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5at.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5at.Location = New System.Drawing.Point(90, 209)
        Me.SuL5at.Name = "SuL5at"
        Me.SuL5at.Size = New System.Drawing.Size(30, 24)
        Me.SuL5at.TabIndex = 1
        Me.SuL5at.Text = "0"
        Me.SuL5at.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'SuL5ct
        '
        Me.SuL5ct.BackColor = System.Drawing.Color.LightGray
        Me.SuL5ct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5ct.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5ct.Location = New System.Drawing.Point(6, 110)
        Me.SuL5ct.Name = "SuL5ct"
        Me.SuL5ct.Size = New System.Drawing.Size(62, 31)
        Me.SuL5ct.TabIndex = 4
        Me.SuL5ct.Text = "0"
        Me.SuL5ct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SuL5cg
        '
        Me.SuL5cg.BackColor = System.Drawing.Color.LightGray
        Me.SuL5cg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5cg.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5cg.ForeColor = System.Drawing.Color.Green
        Me.SuL5cg.Location = New System.Drawing.Point(6, 141)
        Me.SuL5cg.Name = "SuL5cg"
        Me.SuL5cg.Size = New System.Drawing.Size(62, 31)
        Me.SuL5cg.TabIndex = 3
        Me.SuL5cg.Text = "0"
        Me.SuL5cg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox31.Location = New System.Drawing.Point(1, 106)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(126, 100)
        Me.PictureBox31.TabIndex = 186
        Me.PictureBox31.TabStop = False
        '
        'SuL5peak
        '
        Me.SuL5peak.BackColor = System.Drawing.Color.Transparent
        Me.SuL5peak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5peak.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5peak.Location = New System.Drawing.Point(92, 40)
        Me.SuL5peak.Name = "SuL5peak"
        Me.SuL5peak.Size = New System.Drawing.Size(32, 21)
        Me.SuL5peak.TabIndex = 188
        Me.SuL5peak.Text = "0"
        Me.SuL5peak.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SuL5cw
        '
        Me.SuL5cw.BackColor = System.Drawing.Color.Transparent
        Me.SuL5cw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL5cw.Font = New System.Drawing.Font("MS Reference Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL5cw.Location = New System.Drawing.Point(9, 9)
        Me.SuL5cw.Name = "SuL5cw"
        Me.SuL5cw.Size = New System.Drawing.Size(109, 47)
        Me.SuL5cw.TabIndex = 0
        Me.SuL5cw.Text = "0"
        Me.SuL5cw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Pstat4)
        Me.GroupBox4.Controls.Add(Me.SuL4ad)
        Me.GroupBox4.Controls.Add(Me.Nst4)
        Me.GroupBox4.Controls.Add(Me.SuL4pg)
        Me.GroupBox4.Controls.Add(Me.SuL4tcm)
        Me.GroupBox4.Controls.Add(Me.SuL4pm)
        Me.GroupBox4.Controls.Add(Me.SuP4bar)
        Me.GroupBox4.Controls.Add(Me.Label105)
        Me.GroupBox4.Controls.Add(Me.SuL4cm)
        Me.GroupBox4.Controls.Add(Me.PictureBox26)
        Me.GroupBox4.Controls.Add(Me.SuV4ag)
        Me.GroupBox4.Controls.Add(Me.SuL4lab)
        Me.GroupBox4.Controls.Add(Me.PictureBox27)
        Me.GroupBox4.Controls.Add(Me.SuL4at)
        Me.GroupBox4.Controls.Add(Me.SuL4ct)
        Me.GroupBox4.Controls.Add(Me.SuL4cg)
        Me.GroupBox4.Controls.Add(Me.PictureBox28)
        Me.GroupBox4.Controls.Add(Me.SuL4peak)
        Me.GroupBox4.Controls.Add(Me.SuL4cw)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(551, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(127, 544)
        Me.GroupBox4.TabIndex = 199
        Me.GroupBox4.TabStop = False
        '
        'Pstat4
        '
        Me.Pstat4.BackColor = System.Drawing.Color.Transparent
        Me.Pstat4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pstat4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pstat4.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pstat4.Location = New System.Drawing.Point(38, 208)
        Me.Pstat4.Name = "Pstat4"
        Me.Pstat4.Size = New System.Drawing.Size(83, 27)
        Me.Pstat4.TabIndex = 203
        Me.Pstat4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pstat4.Visible = False
        '
        'SuL4ad
        '
        Me.SuL4ad.BackColor = System.Drawing.Color.White
        Me.SuL4ad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4ad.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4ad.ForeColor = System.Drawing.Color.Black
        Me.SuL4ad.Location = New System.Drawing.Point(45, 209)
        Me.SuL4ad.Name = "SuL4ad"
        Me.SuL4ad.Size = New System.Drawing.Size(38, 24)
        Me.SuL4ad.TabIndex = 190
        Me.SuL4ad.Text = "0"
        Me.SuL4ad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nst4
        '
        Me.Nst4.BackColor = System.Drawing.Color.Transparent
        Me.Nst4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Nst4.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nst4.Location = New System.Drawing.Point(3, 209)
        Me.Nst4.Name = "Nst4"
        Me.Nst4.Size = New System.Drawing.Size(40, 24)
        Me.Nst4.TabIndex = 202
        Me.Nst4.Text = "-"
        Me.Nst4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SuL4pg
        '
        Me.SuL4pg.BackColor = System.Drawing.Color.LightGray
        Me.SuL4pg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4pg.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4pg.Location = New System.Drawing.Point(64, 141)
        Me.SuL4pg.Name = "SuL4pg"
        Me.SuL4pg.Size = New System.Drawing.Size(56, 31)
        Me.SuL4pg.TabIndex = 195
        Me.SuL4pg.Text = "0%"
        Me.SuL4pg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuL4tcm
        '
        Me.SuL4tcm.BackColor = System.Drawing.Color.Transparent
        Me.SuL4tcm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4tcm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4tcm.Location = New System.Drawing.Point(6, 80)
        Me.SuL4tcm.Name = "SuL4tcm"
        Me.SuL4tcm.Size = New System.Drawing.Size(114, 21)
        Me.SuL4tcm.TabIndex = 197
        Me.SuL4tcm.Text = "00:00:00"
        Me.SuL4tcm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuL4pm
        '
        Me.SuL4pm.BackColor = System.Drawing.Color.LightGray
        Me.SuL4pm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4pm.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4pm.Location = New System.Drawing.Point(64, 169)
        Me.SuL4pm.Name = "SuL4pm"
        Me.SuL4pm.Size = New System.Drawing.Size(56, 31)
        Me.SuL4pm.TabIndex = 194
        Me.SuL4pm.Text = "0%"
        Me.SuL4pm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuP4bar
        '
        Me.SuP4bar.BackColor = System.Drawing.SystemColors.Control
        Me.SuP4bar.ForeColor = System.Drawing.Color.Green
        Me.SuP4bar.Location = New System.Drawing.Point(6, 59)
        Me.SuP4bar.MarqueeAnimationSpeed = 1
        Me.SuP4bar.Name = "SuP4bar"
        Me.SuP4bar.Size = New System.Drawing.Size(114, 16)
        Me.SuP4bar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.SuP4bar.TabIndex = 192
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label105.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(4, 40)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(32, 21)
        Me.Label105.TabIndex = 192
        Me.Label105.Text = "0"
        '
        'SuL4cm
        '
        Me.SuL4cm.BackColor = System.Drawing.Color.LightGray
        Me.SuL4cm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4cm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4cm.ForeColor = System.Drawing.Color.Red
        Me.SuL4cm.Location = New System.Drawing.Point(6, 169)
        Me.SuL4cm.Name = "SuL4cm"
        Me.SuL4cm.Size = New System.Drawing.Size(53, 31)
        Me.SuL4cm.TabIndex = 2
        Me.SuL4cm.Text = "0"
        Me.SuL4cm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox26.Location = New System.Drawing.Point(124, 9)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox26.TabIndex = 186
        Me.PictureBox26.TabStop = False
        '
        'SuV4ag
        '
        Me.SuV4ag.BackColor = System.Drawing.SystemColors.Control
        Me.SuV4ag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SuV4ag.Font = New System.Drawing.Font("Consolas", 8.25!)
        Me.SuV4ag.Location = New System.Drawing.Point(2, 235)
        Me.SuV4ag.Name = "SuV4ag"
        Me.SuV4ag.Size = New System.Drawing.Size(124, 258)
        Me.SuV4ag.TabIndex = 183
        Me.SuV4ag.UseCompatibleStateImageBehavior = False
        '
        'SuL4lab
        '
        Me.SuL4lab.BackColor = System.Drawing.Color.White
        Me.SuL4lab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4lab.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SuL4lab.Location = New System.Drawing.Point(9, 512)
        Me.SuL4lab.Name = "SuL4lab"
        Me.SuL4lab.Size = New System.Drawing.Size(109, 24)
        Me.SuL4lab.TabIndex = 182
        Me.SuL4lab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox27.Location = New System.Drawing.Point(0, 9)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox27.TabIndex = 187
        Me.PictureBox27.TabStop = False
        '
        'SuL4at
        '
        Me.SuL4at.BackColor = System.Drawing.Color.Transparent
        Me.SuL4at.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4at.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4at.Location = New System.Drawing.Point(90, 209)
        Me.SuL4at.Name = "SuL4at"
        Me.SuL4at.Size = New System.Drawing.Size(30, 24)
        Me.SuL4at.TabIndex = 1
        Me.SuL4at.Text = "0"
        Me.SuL4at.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'SuL4ct
        '
        Me.SuL4ct.BackColor = System.Drawing.Color.LightGray
        Me.SuL4ct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4ct.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4ct.Location = New System.Drawing.Point(6, 110)
        Me.SuL4ct.Name = "SuL4ct"
        Me.SuL4ct.Size = New System.Drawing.Size(62, 31)
        Me.SuL4ct.TabIndex = 4
        Me.SuL4ct.Text = "0"
        Me.SuL4ct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SuL4cg
        '
        Me.SuL4cg.BackColor = System.Drawing.Color.LightGray
        Me.SuL4cg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4cg.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4cg.ForeColor = System.Drawing.Color.Green
        Me.SuL4cg.Location = New System.Drawing.Point(6, 141)
        Me.SuL4cg.Name = "SuL4cg"
        Me.SuL4cg.Size = New System.Drawing.Size(62, 31)
        Me.SuL4cg.TabIndex = 3
        Me.SuL4cg.Text = "0"
        Me.SuL4cg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox28.Location = New System.Drawing.Point(1, 106)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(126, 100)
        Me.PictureBox28.TabIndex = 186
        Me.PictureBox28.TabStop = False
        '
        'SuL4peak
        '
        Me.SuL4peak.BackColor = System.Drawing.Color.Transparent
        Me.SuL4peak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4peak.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4peak.Location = New System.Drawing.Point(92, 40)
        Me.SuL4peak.Name = "SuL4peak"
        Me.SuL4peak.Size = New System.Drawing.Size(32, 21)
        Me.SuL4peak.TabIndex = 188
        Me.SuL4peak.Text = "0"
        Me.SuL4peak.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SuL4cw
        '
        Me.SuL4cw.BackColor = System.Drawing.Color.Transparent
        Me.SuL4cw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL4cw.Font = New System.Drawing.Font("MS Reference Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL4cw.Location = New System.Drawing.Point(9, 9)
        Me.SuL4cw.Name = "SuL4cw"
        Me.SuL4cw.Size = New System.Drawing.Size(109, 47)
        Me.SuL4cw.TabIndex = 0
        Me.SuL4cw.Text = "0"
        Me.SuL4cw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Pstat3)
        Me.GroupBox3.Controls.Add(Me.SuL3ad)
        Me.GroupBox3.Controls.Add(Me.Nst3)
        Me.GroupBox3.Controls.Add(Me.SuL3pg)
        Me.GroupBox3.Controls.Add(Me.SuL3tcm)
        Me.GroupBox3.Controls.Add(Me.SuL3pm)
        Me.GroupBox3.Controls.Add(Me.SuP3bar)
        Me.GroupBox3.Controls.Add(Me.Label91)
        Me.GroupBox3.Controls.Add(Me.SuL3cm)
        Me.GroupBox3.Controls.Add(Me.PictureBox23)
        Me.GroupBox3.Controls.Add(Me.SuV3ag)
        Me.GroupBox3.Controls.Add(Me.SuL3lab)
        Me.GroupBox3.Controls.Add(Me.PictureBox24)
        Me.GroupBox3.Controls.Add(Me.SuL3at)
        Me.GroupBox3.Controls.Add(Me.SuL3ct)
        Me.GroupBox3.Controls.Add(Me.SuL3cg)
        Me.GroupBox3.Controls.Add(Me.PictureBox25)
        Me.GroupBox3.Controls.Add(Me.SuL3peak)
        Me.GroupBox3.Controls.Add(Me.SuL3cw)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(421, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(127, 544)
        Me.GroupBox3.TabIndex = 199
        Me.GroupBox3.TabStop = False
        '
        'Pstat3
        '
        Me.Pstat3.BackColor = System.Drawing.Color.Transparent
        Me.Pstat3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pstat3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pstat3.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pstat3.Location = New System.Drawing.Point(38, 208)
        Me.Pstat3.Name = "Pstat3"
        Me.Pstat3.Size = New System.Drawing.Size(83, 27)
        Me.Pstat3.TabIndex = 204
        Me.Pstat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pstat3.Visible = False
        '
        'SuL3ad
        '
        Me.SuL3ad.BackColor = System.Drawing.Color.White
        Me.SuL3ad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3ad.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3ad.ForeColor = System.Drawing.Color.Black
        Me.SuL3ad.Location = New System.Drawing.Point(45, 209)
        Me.SuL3ad.Name = "SuL3ad"
        Me.SuL3ad.Size = New System.Drawing.Size(38, 24)
        Me.SuL3ad.TabIndex = 190
        Me.SuL3ad.Text = "0"
        Me.SuL3ad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nst3
        '
        Me.Nst3.BackColor = System.Drawing.Color.Transparent
        Me.Nst3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Nst3.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nst3.Location = New System.Drawing.Point(3, 209)
        Me.Nst3.Name = "Nst3"
        Me.Nst3.Size = New System.Drawing.Size(40, 24)
        Me.Nst3.TabIndex = 201
        Me.Nst3.Text = "-"
        Me.Nst3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SuL3pg
        '
        Me.SuL3pg.BackColor = System.Drawing.Color.LightGray
        Me.SuL3pg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3pg.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3pg.Location = New System.Drawing.Point(64, 141)
        Me.SuL3pg.Name = "SuL3pg"
        Me.SuL3pg.Size = New System.Drawing.Size(56, 31)
        Me.SuL3pg.TabIndex = 195
        Me.SuL3pg.Text = "0%"
        Me.SuL3pg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuL3tcm
        '
        Me.SuL3tcm.BackColor = System.Drawing.Color.Transparent
        Me.SuL3tcm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3tcm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3tcm.Location = New System.Drawing.Point(6, 80)
        Me.SuL3tcm.Name = "SuL3tcm"
        Me.SuL3tcm.Size = New System.Drawing.Size(114, 21)
        Me.SuL3tcm.TabIndex = 197
        Me.SuL3tcm.Text = "00:00:00"
        Me.SuL3tcm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuL3pm
        '
        Me.SuL3pm.BackColor = System.Drawing.Color.LightGray
        Me.SuL3pm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3pm.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3pm.Location = New System.Drawing.Point(64, 169)
        Me.SuL3pm.Name = "SuL3pm"
        Me.SuL3pm.Size = New System.Drawing.Size(56, 31)
        Me.SuL3pm.TabIndex = 194
        Me.SuL3pm.Text = "0%"
        Me.SuL3pm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuP3bar
        '
        Me.SuP3bar.BackColor = System.Drawing.SystemColors.Control
        Me.SuP3bar.ForeColor = System.Drawing.Color.Green
        Me.SuP3bar.Location = New System.Drawing.Point(6, 59)
        Me.SuP3bar.MarqueeAnimationSpeed = 1
        Me.SuP3bar.Name = "SuP3bar"
        Me.SuP3bar.Size = New System.Drawing.Size(114, 16)
        Me.SuP3bar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.SuP3bar.TabIndex = 192
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label91.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(4, 40)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(32, 21)
        Me.Label91.TabIndex = 192
        Me.Label91.Text = "0"
        '
        'SuL3cm
        '
        Me.SuL3cm.BackColor = System.Drawing.Color.LightGray
        Me.SuL3cm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3cm.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3cm.ForeColor = System.Drawing.Color.Red
        Me.SuL3cm.Location = New System.Drawing.Point(6, 169)
        Me.SuL3cm.Name = "SuL3cm"
        Me.SuL3cm.Size = New System.Drawing.Size(53, 31)
        Me.SuL3cm.TabIndex = 2
        Me.SuL3cm.Text = "0"
        Me.SuL3cm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox23.Location = New System.Drawing.Point(124, 9)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox23.TabIndex = 186
        Me.PictureBox23.TabStop = False
        '
        'SuV3ag
        '
        Me.SuV3ag.BackColor = System.Drawing.SystemColors.Control
        Me.SuV3ag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SuV3ag.Font = New System.Drawing.Font("Consolas", 8.25!)
        Me.SuV3ag.Location = New System.Drawing.Point(2, 235)
        Me.SuV3ag.Name = "SuV3ag"
        Me.SuV3ag.Size = New System.Drawing.Size(124, 258)
        Me.SuV3ag.TabIndex = 183
        Me.SuV3ag.UseCompatibleStateImageBehavior = False
        '
        'SuL3lab
        '
        Me.SuL3lab.BackColor = System.Drawing.Color.White
        Me.SuL3lab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3lab.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SuL3lab.Location = New System.Drawing.Point(9, 512)
        Me.SuL3lab.Name = "SuL3lab"
        Me.SuL3lab.Size = New System.Drawing.Size(109, 24)
        Me.SuL3lab.TabIndex = 182
        Me.SuL3lab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PictureBox24.Location = New System.Drawing.Point(0, 9)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(3, 534)
        Me.PictureBox24.TabIndex = 187
        Me.PictureBox24.TabStop = False
        '
        'SuL3at
        '
        Me.SuL3at.BackColor = System.Drawing.Color.Transparent
        Me.SuL3at.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuL3at.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuL3at.Location = New System.Drawing.Point(90, 209)
        Me.SuL3at.Name = "SuL3at"
    End Sub

End Class
