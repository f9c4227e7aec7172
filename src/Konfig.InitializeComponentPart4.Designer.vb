Partial Class Konfig
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Konfig))
        '
        'LD1
        '
        Me.LD1.Location = New System.Drawing.Point(121, 475)
        Me.LD1.Name = "LD1"
        Me.LD1.Size = New System.Drawing.Size(16, 13)
        Me.LD1.TabIndex = 160
        Me.LD1.Text = "   "
        Me.LD1.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.DynaAgent2)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.NC2WQ)
        Me.GroupBox3.Controls.Add(Me.NCmyWQ)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Slid2WQ)
        Me.GroupBox3.Controls.Add(Me.DynaAgent)
        Me.GroupBox3.Controls.Add(Me.SlidmyWQ)
        Me.GroupBox3.Controls.Add(Me.ENC2WQ)
        Me.GroupBox3.Controls.Add(Me.ENCmyWQ)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 42)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(544, 185)
        Me.GroupBox3.TabIndex = 164
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Become member of the 2nd waiting queue if there are "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(24, 80)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(195, 13)
        Me.Label26.TabIndex = 174
        Me.Label26.Text = "OR if just one, AND if both are checked"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.MultiMedia)
        Me.TabControl1.Location = New System.Drawing.Point(10, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(575, 483)
        Me.TabControl1.TabIndex = 182
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.GroupBox17)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.GroupBox15)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.Help_Url)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(567, 457)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Communication"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label25)
        Me.GroupBox15.Controls.Add(Me.CheckBox1)
        Me.GroupBox15.Controls.Add(Me.Label1)
        Me.GroupBox15.Controls.Add(Me.Label17)
        Me.GroupBox15.Controls.Add(Me.CN)
        Me.GroupBox15.Controls.Add(Me.IpPhoneAdr)
        Me.GroupBox15.Controls.Add(Me.Password)
        Me.GroupBox15.Controls.Add(Me.IPPBX)
        Me.GroupBox15.Controls.Add(Me.Label21)
        Me.GroupBox15.Controls.Add(Me.TypePhone)
        Me.GroupBox15.Controls.Add(Me.Label15)
        Me.GroupBox15.Controls.Add(Me.Label19)
        Me.GroupBox15.Controls.Add(Me.IpPhone)
        Me.GroupBox15.Location = New System.Drawing.Point(9, 18)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(544, 161)
        Me.GroupBox15.TabIndex = 175
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "iQM Client"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(567, 457)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Layout"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.IVRmin)
        Me.GroupBox13.Controls.Add(Me.NoteLab)
        Me.GroupBox13.Controls.Add(Me.SetupT2S)
        Me.GroupBox13.Controls.Add(Me.GroupBox21)
        Me.GroupBox13.Controls.Add(Me.HideAgents)
        Me.GroupBox13.Controls.Add(Me.LogOther)
        Me.GroupBox13.Controls.Add(Me.StayOFFline)
        Me.GroupBox13.Controls.Add(Me.ShowWRtimer)
        Me.GroupBox13.Controls.Add(Me.ExtWupTime)
        Me.GroupBox13.Controls.Add(Me.KeyBON)
        Me.GroupBox13.Controls.Add(Me.SeeCalls)
        Me.GroupBox13.Controls.Add(Me.Skin)
        Me.GroupBox13.Controls.Add(Me.IVRJobs)
        Me.GroupBox13.Location = New System.Drawing.Point(294, 16)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(260, 433)
        Me.GroupBox13.TabIndex = 175
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Permissions"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.SignSynch)
        Me.GroupBox21.Controls.Add(Me.Braille)
        Me.GroupBox21.Controls.Add(Me.Myk)
        Me.GroupBox21.Controls.Add(Me.Label35)
        Me.GroupBox21.Controls.Add(Me.Label31)
        Me.GroupBox21.Location = New System.Drawing.Point(14, 323)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(236, 104)
        Me.GroupBox21.TabIndex = 181
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Facilitated operation"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.GroupBox19)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.AutoLogin)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.ManPause)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(567, 457)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Activity "
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.CFUonly)
        Me.GroupBox19.Controls.Add(Me.Label34)
        Me.GroupBox19.Controls.Add(Me.CFUDestination)
        Me.GroupBox19.Controls.Add(Me.CFUClear)
        Me.GroupBox19.Location = New System.Drawing.Point(10, 254)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(260, 108)
        Me.GroupBox19.TabIndex = 175
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Auto CFU"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Autostop)
        Me.GroupBox8.Controls.Add(Me.AutoStart)
        Me.GroupBox8.Controls.Add(Me.OutNR)
        Me.GroupBox8.Controls.Add(Me.InNR)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 119)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(260, 129)
        Me.GroupBox8.TabIndex = 174
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Auto Login"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.AutoPStop)
        Me.GroupBox10.Controls.Add(Me.AutoPStart)
        Me.GroupBox10.Controls.Add(Me.Label4)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.Controls.Add(Me.AutoPFlag)
        Me.GroupBox10.Location = New System.Drawing.Point(294, 119)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(260, 129)
        Me.GroupBox10.TabIndex = 174
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Automatic Pause"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.NoAnswer)
        Me.GroupBox7.Controls.Add(Me.RingDown)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Location = New System.Drawing.Point(294, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(260, 88)
        Me.GroupBox7.TabIndex = 173
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Phone ringing"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ShowCD)
        Me.GroupBox2.Controls.Add(Me.SekInt)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 88)
        Me.GroupBox2.TabIndex = 172
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Activity conrtrol"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(276, 405)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 13)
        Me.Label10.TabIndex = 148
        Me.Label10.Text = "Manual pause (logout)"
        Me.Label10.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(445, 405)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 150
        Me.Label12.Text = "seconds"
        Me.Label12.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Hide2Avatar)
        Me.TabPage5.Controls.Add(Me.Hide2AGNT)
        Me.TabPage5.Controls.Add(Me.Manual2WQ)
        Me.TabPage5.Controls.Add(Me.Hide2WQ)
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.Prio2WQ)
        Me.TabPage5.Controls.Add(Me.PriomyWQ)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(567, 457)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "2nd WQ"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.StartAuto)
        Me.GroupBox16.Controls.Add(Me.AgenAutoMan2wq)
        Me.GroupBox16.Location = New System.Drawing.Point(10, 243)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(260, 84)
        Me.GroupBox16.TabIndex = 176
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Manual/Automatic"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.GroupBox26)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(567, 457)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Dashboard"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.iQM_Server)
        Me.GroupBox12.Controls.Add(Me.StopIQM)
        Me.GroupBox12.Controls.Add(Me.Button3)
        Me.GroupBox12.Controls.Add(Me.WaveFile)
        Me.GroupBox12.Location = New System.Drawing.Point(294, 16)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(260, 135)
        Me.GroupBox12.TabIndex = 178
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "iQM admin"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.SupVis)
        Me.GroupBox6.Controls.Add(Me.DashON)
        Me.GroupBox6.Controls.Add(Me.DashCalls)
        Me.GroupBox6.Controls.Add(Me.ShowAV)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.SechszehnZuNeun)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.DashTime)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 16)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(278, 203)
        Me.GroupBox6.TabIndex = 177
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Dashboard"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.GroupBox4)
        Me.TabPage6.Controls.Add(Me.GroupBox9)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(567, 457)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Application Launcher"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.OutbConn)
        Me.GroupBox4.Controls.Add(Me.OutConn)
        Me.GroupBox4.Controls.Add(Me.ShowmyPBX)
        Me.GroupBox4.Controls.Add(Me.WriteLouncheFile)
        Me.GroupBox4.Controls.Add(Me.BlockMC)
        Me.GroupBox4.Controls.Add(Me.LaunDBG)
        Me.GroupBox4.Controls.Add(Me.Instring)
        Me.GroupBox4.Controls.Add(Me.AutoLaunch)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Addinstring)
        Me.GroupBox4.Controls.Add(Me.AddCN)
        Me.GroupBox4.Controls.Add(Me.AddasArgument)
        Me.GroupBox4.Controls.Add(Me.PathmyPBX)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(544, 208)
        Me.GroupBox4.TabIndex = 175
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Start external Application"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ButmyPath)
        Me.GroupBox9.Controls.Add(Me.LouchemyPBX)
        Me.GroupBox9.Controls.Add(Me.pmyPBX)
        Me.GroupBox9.Controls.Add(Me.UserB)
        Me.GroupBox9.Controls.Add(Me.DoMyPBX)
        Me.GroupBox9.Controls.Add(Me.PhonePW)
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.Button2)
        Me.GroupBox9.Controls.Add(Me.Lang)
        Me.GroupBox9.Location = New System.Drawing.Point(10, 245)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(544, 129)
        Me.GroupBox9.TabIndex = 174
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Automatic myPBX start"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox20)
        Me.TabPage7.Controls.Add(Me.GroupBox1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(567, 457)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Misc"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label46)
        Me.GroupBox20.Controls.Add(Me.Label44)
        Me.GroupBox20.Controls.Add(Me.Label43)
        Me.GroupBox20.Controls.Add(Me.IVRname2)
        Me.GroupBox20.Controls.Add(Me.IVRname3)
        Me.GroupBox20.Controls.Add(Me.IVRname4)
        Me.GroupBox20.Controls.Add(Me.Label42)
        Me.GroupBox20.Controls.Add(Me.Label41)
        Me.GroupBox20.Controls.Add(Me.Label40)
        Me.GroupBox20.Controls.Add(Me.IVRname1)
        Me.GroupBox20.Controls.Add(Me.ivrtry4)
        Me.GroupBox20.Controls.Add(Me.ivrtry3)
        Me.GroupBox20.Controls.Add(Me.ivrtry2)
        Me.GroupBox20.Controls.Add(Me.IVRpath4)
        Me.GroupBox20.Controls.Add(Me.IVRpath3)
        Me.GroupBox20.Controls.Add(Me.IVRpath2)
        Me.GroupBox20.Controls.Add(Me.ButtSet2)
        Me.GroupBox20.Controls.Add(Me.ButtSet3)
        Me.GroupBox20.Controls.Add(Me.ButtSet4)
        Me.GroupBox20.Controls.Add(Me.ivrtry1)
        Me.GroupBox20.Controls.Add(Me.ButtSet1)
        Me.GroupBox20.Controls.Add(Me.Label37)
        Me.GroupBox20.Controls.Add(Me.IVRpath1)
        Me.GroupBox20.Controls.Add(Me.Label36)
        Me.GroupBox20.Location = New System.Drawing.Point(11, 17)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(544, 122)
        Me.GroupBox20.TabIndex = 176
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Call Back Request - remote groups"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(177, 95)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(29, 13)
        Me.Label46.TabIndex = 203
        Me.Label46.Text = "Path"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(177, 69)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(29, 13)
        Me.Label44.TabIndex = 202
        Me.Label44.Text = "Path"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(177, 43)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(29, 13)
        Me.Label43.TabIndex = 201
        Me.Label43.Text = "Path"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(6, 43)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(39, 13)
        Me.Label42.TabIndex = 200
        Me.Label42.Text = "Group "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(6, 69)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(39, 13)
        Me.Label41.TabIndex = 199
        Me.Label41.Text = "Group "
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 96)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(39, 13)
        Me.Label40.TabIndex = 198
        Me.Label40.Text = "Group "
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(177, 21)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 13)
        Me.Label37.TabIndex = 175
        Me.Label37.Text = "Path"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(39, 13)
        Me.Label36.TabIndex = 166
        Me.Label36.Text = "Group "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Speeddial)
        Me.GroupBox1.Controls.Add(Me.SDforeground)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.SpeedPath)
        Me.GroupBox1.Controls.Add(Me.PublicSD)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 145)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 74)
        Me.GroupBox1.TabIndex = 175
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Speed dial"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox22)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        Me.TabPage8.Controls.Add(Me.Label39)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(567, 457)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "sIVR"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.DTMFt12)
        Me.GroupBox22.Controls.Add(Me.DTMFx12)
        Me.GroupBox22.Controls.Add(Me.DTMFt15)
        Me.GroupBox22.Controls.Add(Me.DTMFx15)
        Me.GroupBox22.Controls.Add(Me.DTMFt16)
        Me.GroupBox22.Controls.Add(Me.DTMFx16)
        Me.GroupBox22.Controls.Add(Me.DTMFt17)
        Me.GroupBox22.Controls.Add(Me.DTMFx17)
        Me.GroupBox22.Controls.Add(Me.DTMFt18)
        Me.GroupBox22.Controls.Add(Me.DTMFx18)
        Me.GroupBox22.Controls.Add(Me.DTMFt19)
        Me.GroupBox22.Controls.Add(Me.DTMFx19)
        Me.GroupBox22.Controls.Add(Me.DTMFt20)
        Me.GroupBox22.Controls.Add(Me.DTMFx20)
        Me.GroupBox22.Controls.Add(Me.DTMFt13)
        Me.GroupBox22.Controls.Add(Me.DTMFx13)
        Me.GroupBox22.Controls.Add(Me.DTMFt14)
        Me.GroupBox22.Controls.Add(Me.DTMFx14)
        Me.GroupBox22.Controls.Add(Me.DTMFt11)
        Me.GroupBox22.Controls.Add(Me.DTMFx11)
        Me.GroupBox22.Controls.Add(Me.Label38)
        Me.GroupBox22.Location = New System.Drawing.Point(203, 40)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(138, 309)
        Me.GroupBox22.TabIndex = 264
        Me.GroupBox22.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 13)
        Me.Label38.TabIndex = 175
        Me.Label38.Text = "DTMF   Text "
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.DTMFt2)
        Me.GroupBox23.Controls.Add(Me.DTMFx2)
        Me.GroupBox23.Controls.Add(Me.DTMFt5)
        Me.GroupBox23.Controls.Add(Me.DTMFx5)
        Me.GroupBox23.Controls.Add(Me.DTMFt6)
        Me.GroupBox23.Controls.Add(Me.DTMFx6)
        Me.GroupBox23.Controls.Add(Me.DTMFt7)
        Me.GroupBox23.Controls.Add(Me.DTMFx7)
        Me.GroupBox23.Controls.Add(Me.DTMFt8)
        Me.GroupBox23.Controls.Add(Me.DTMFx8)
        Me.GroupBox23.Controls.Add(Me.DTMFt9)
        Me.GroupBox23.Controls.Add(Me.DTMFx9)
        Me.GroupBox23.Controls.Add(Me.DTMFt10)
        Me.GroupBox23.Controls.Add(Me.DTMFx10)
        Me.GroupBox23.Controls.Add(Me.DTMFt3)
        Me.GroupBox23.Controls.Add(Me.DTMFx3)
        Me.GroupBox23.Controls.Add(Me.DTMFt4)
        Me.GroupBox23.Controls.Add(Me.DTMFx4)
        Me.GroupBox23.Controls.Add(Me.DTMFt1)
        Me.GroupBox23.Controls.Add(Me.DTMFx1)
        Me.GroupBox23.Controls.Add(Me.Label79)
        Me.GroupBox23.Location = New System.Drawing.Point(30, 40)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(138, 309)
        Me.GroupBox23.TabIndex = 254
        Me.GroupBox23.TabStop = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(6, 22)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(70, 13)
        Me.Label79.TabIndex = 175
        Me.Label79.Text = "DTMF   Text "
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(27, 13)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(80, 13)
        Me.Label39.TabIndex = 166
        Me.Label39.Text = "Single IVR (##)"
        '
        'MultiMedia
        '
        Me.MultiMedia.Controls.Add(Me.GroupBox25)
        Me.MultiMedia.Controls.Add(Me.MMgrab)
        Me.MultiMedia.Controls.Add(Me.GroupBox24)
        Me.MultiMedia.Controls.Add(Me.Label47)
        Me.MultiMedia.Controls.Add(Me.MMlb)
        Me.MultiMedia.Location = New System.Drawing.Point(4, 22)
        Me.MultiMedia.Name = "MultiMedia"
        Me.MultiMedia.Size = New System.Drawing.Size(567, 457)
        Me.MultiMedia.TabIndex = 8
        Me.MultiMedia.Text = "MultiMedia"
        Me.MultiMedia.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Triggerbox4)
        Me.GroupBox25.Controls.Add(Me.Label51)
        Me.GroupBox25.Controls.Add(Me.LabTr4)
        Me.GroupBox25.Controls.Add(Me.Triggerbox3)
        Me.GroupBox25.Controls.Add(Me.Label54)
        Me.GroupBox25.Controls.Add(Me.LabTr3)
        Me.GroupBox25.Location = New System.Drawing.Point(11, 355)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(544, 84)
        Me.GroupBox25.TabIndex = 204
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "app"
        '
        'Label51
        '
        Me.Label51.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(6, 42)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(91, 13)
        Me.Label51.TabIndex = 198
        Me.Label51.Text = "App 2"
        '
        'LabTr4
        '
        Me.LabTr4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.LabTr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTr4.Location = New System.Drawing.Point(469, 38)
        Me.LabTr4.Name = "LabTr4"
        Me.LabTr4.Size = New System.Drawing.Size(69, 20)
        Me.LabTr4.TabIndex = 200
        Me.LabTr4.Text = "-"
        Me.LabTr4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(6, 18)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(91, 13)
        Me.Label54.TabIndex = 168
        Me.Label54.Text = "App 1"
        '
        'LabTr3
        '
        Me.LabTr3.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.LabTr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTr3.Location = New System.Drawing.Point(469, 12)
        Me.LabTr3.Name = "LabTr3"
        Me.LabTr3.Size = New System.Drawing.Size(69, 20)
        Me.LabTr3.TabIndex = 196
        Me.LabTr3.Text = "-"
        Me.LabTr3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MMgrab
        '
        Me.MMgrab.AutoSize = True
        Me.MMgrab.Location = New System.Drawing.Point(11, 14)
        Me.MMgrab.Name = "MMgrab"
        Me.MMgrab.Size = New System.Drawing.Size(109, 17)
        Me.MMgrab.TabIndex = 198
        Me.MMgrab.Text = "Grab Multi Media "
        Me.MMgrab.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Got1)
        Me.GroupBox24.Controls.Add(Me.Triggerbox2)
        Me.GroupBox24.Controls.Add(Me.Label53)
        Me.GroupBox24.Controls.Add(Me.Label50)
        Me.GroupBox24.Controls.Add(Me.LabTr2)
        Me.GroupBox24.Controls.Add(Me.Triggerbox1)
        Me.GroupBox24.Controls.Add(Me.LabTrigger)
        Me.GroupBox24.Controls.Add(Me.LabTr1)
        Me.GroupBox24.Location = New System.Drawing.Point(11, 265)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(544, 84)
        Me.GroupBox24.TabIndex = 197
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "email"
        '
        'Got1
        '
        Me.Got1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Got1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Got1.Location = New System.Drawing.Point(403, 66)
        Me.Got1.Name = "Got1"
        Me.Got1.Size = New System.Drawing.Size(60, 13)
        Me.Got1.TabIndex = 202
        Me.Got1.Text = "NOT recognized"
        Me.Got1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(470, 61)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(68, 20)
        Me.Label53.TabIndex = 203
        Me.Label53.Text = "recognized"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(6, 42)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(91, 13)
        Me.Label50.TabIndex = 198
        Me.Label50.Text = "Trigger 2"
        '
        'LabTr2
        '
        Me.LabTr2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.LabTr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTr2.Location = New System.Drawing.Point(469, 38)
        Me.LabTr2.Name = "LabTr2"
        Me.LabTr2.Size = New System.Drawing.Size(69, 20)
        Me.LabTr2.TabIndex = 200
        Me.LabTr2.Text = "-"
        Me.LabTr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTrigger
        '
        Me.LabTrigger.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.LabTrigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTrigger.Location = New System.Drawing.Point(6, 18)
        Me.LabTrigger.Name = "LabTrigger"
        Me.LabTrigger.Size = New System.Drawing.Size(91, 13)
        Me.LabTrigger.TabIndex = 168
        Me.LabTrigger.Text = "Trigger 1"
        '
        'LabTr1
        '
        Me.LabTr1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.LabTr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTr1.Location = New System.Drawing.Point(469, 12)
        Me.LabTr1.Name = "LabTr1"
        Me.LabTr1.Size = New System.Drawing.Size(69, 20)
        Me.LabTr1.TabIndex = 196
        Me.LabTr1.Text = "-"
        Me.LabTr1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(267, 21)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 13)
        Me.Label47.TabIndex = 167
        Me.Label47.Text = "Taskmanager"
        '
        'MMlb
        '
        Me.MMlb.FormattingEnabled = True
        Me.MMlb.HorizontalScrollbar = True
        Me.MMlb.Location = New System.Drawing.Point(11, 37)
        Me.MMlb.Name = "MMlb"
        Me.MMlb.Size = New System.Drawing.Size(544, 212)
        Me.MMlb.TabIndex = 0
        '
        'MailStat
        '
        Me.MailStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MailStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.MailStat.Location = New System.Drawing.Point(13, 45)
        Me.MailStat.Name = "MailStat"
        Me.MailStat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MailStat.Size = New System.Drawing.Size(155, 20)
        Me.MailStat.TabIndex = 167
        Me.MailStat.Text = "Manual Mail statistics"
        Me.MailStat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.MailStat, "If checked the Mail button is visible in Statistics")
        Me.MailStat.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.AutoMailS)
        Me.GroupBox26.Controls.Add(Me.MailStat)
        Me.GroupBox26.Controls.Add(Me.ShowStat)
        Me.GroupBox26.Location = New System.Drawing.Point(10, 225)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(278, 106)
        Me.GroupBox26.TabIndex = 179
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Statistics"
        '
        'AutoMailS
        '
        Me.AutoMailS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoMailS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AutoMailS.Location = New System.Drawing.Point(13, 71)
        Me.AutoMailS.Name = "AutoMailS"
        Me.AutoMailS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AutoMailS.Size = New System.Drawing.Size(155, 20)
        Me.AutoMailS.TabIndex = 168
        Me.AutoMailS.Text = "Weekly Mail report"
        Me.AutoMailS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AutoMailS, "If checked each Saturday Night a mail is sendet")
        Me.AutoMailS.UseVisualStyleBackColor = True
        '
        'Konfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(715, 526)
        Me.Controls.Add(Me.VersionName)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MyDBGon)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LocalKonf)
        Me.Controls.Add(Me.ResPosition)
        Me.Controls.Add(Me.Help01)
        Me.Controls.Add(Me.LD3)
        Me.Controls.Add(Me.LD2)
        Me.Controls.Add(Me.LD1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CAS)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Konfig"
        Me.Text = "Konfig"
        CType(Me.SlidmyWQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slid2WQ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.Idle_BGD.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.MultiMedia.ResumeLayout(False)
        Me.MultiMedia.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
