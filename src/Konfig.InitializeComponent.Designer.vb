Partial Class Konfig
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SechszehnZuNeun = New System.Windows.Forms.CheckBox()
        Me.DashTime = New System.Windows.Forms.TextBox()
        Me.DashCalls = New System.Windows.Forms.TextBox()
        Me.DashON = New System.Windows.Forms.CheckBox()
        Me.Password = New System.Windows.Forms.TextBox()
        Me.AlarmPop = New System.Windows.Forms.CheckBox()
        Me.Sprache = New System.Windows.Forms.ComboBox()
        Me.AlwaysFG = New System.Windows.Forms.CheckBox()
        Me.Docking = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.iSSPort = New System.Windows.Forms.TextBox()
        Me.iSSIPadr = New System.Windows.Forms.TextBox()
        Me.CN = New System.Windows.Forms.TextBox()
        Me.KeyBON = New System.Windows.Forms.CheckBox()
        Me.ShowAV = New System.Windows.Forms.CheckBox()
        Me.SeeCalls = New System.Windows.Forms.CheckBox()
        Me.ENC2WQ = New System.Windows.Forms.CheckBox()
        Me.ENCmyWQ = New System.Windows.Forms.CheckBox()
        Me.SlidmyWQ = New System.Windows.Forms.TrackBar()
        Me.Slid2WQ = New System.Windows.Forms.TrackBar()
        Me.NCmyWQ = New System.Windows.Forms.Label()
        Me.NC2WQ = New System.Windows.Forms.Label()
        Me.PriomyWQ = New System.Windows.Forms.RadioButton()
        Me.Prio2WQ = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.IpPhone = New System.Windows.Forms.Label()
        Me.TypePhone = New System.Windows.Forms.Label()
        Me.PhonePW = New System.Windows.Forms.TextBox()
        Me.Skin = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.IPPBX = New System.Windows.Forms.Label()
        Me.AutoLaunch = New System.Windows.Forms.CheckBox()
        Me.ShowmyPBX = New System.Windows.Forms.CheckBox()
        Me.DoMyPBX = New System.Windows.Forms.Button()
        Me.PathmyPBX = New System.Windows.Forms.TextBox()
        Me.AddCN = New System.Windows.Forms.CheckBox()
        Me.LocalKonf = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.IpPhoneAdr = New System.Windows.Forms.TextBox()
        Me.IVRJobs = New System.Windows.Forms.CheckBox()
        Me.WriteLouncheFile = New System.Windows.Forms.RadioButton()
        Me.LaunDBG = New System.Windows.Forms.CheckBox()
        Me.BlockMC = New System.Windows.Forms.CheckBox()
        Me.Instring = New System.Windows.Forms.TextBox()
        Me.Addinstring = New System.Windows.Forms.RadioButton()
        Me.AddasArgument = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.UserB = New System.Windows.Forms.Button()
        Me.Lang = New System.Windows.Forms.Button()
        Me.HideUnreg = New System.Windows.Forms.CheckBox()
        Me.LogOther = New System.Windows.Forms.CheckBox()
        Me.RRWert = New System.Windows.Forms.ComboBox()
        Me.iQM_Server = New System.Windows.Forms.CheckBox()
        Me.ColorAgent = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.WaveFile = New System.Windows.Forms.TextBox()
        Me.StopIQM = New System.Windows.Forms.CheckBox()
        Me.NurIchKlein = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SwapDD = New System.Windows.Forms.CheckBox()
        Me.NoAbbandone = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Help_Url = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ExtWupTime = New System.Windows.Forms.CheckBox()
        Me.StayOFFline = New System.Windows.Forms.CheckBox()
        Me.ShowWRtimer = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DynaAgent = New System.Windows.Forms.TextBox()
        Me.Braille = New System.Windows.Forms.CheckBox()
        Me.DynaAgent2 = New System.Windows.Forms.TextBox()
        Me.MyDBGon = New System.Windows.Forms.CheckBox()
        Me.AgenAutoMan2wq = New System.Windows.Forms.CheckBox()
        Me.StartAuto = New System.Windows.Forms.CheckBox()
        Me.ShowCD = New System.Windows.Forms.CheckBox()
        Me.InNR = New System.Windows.Forms.CheckBox()
        Me.ButmyPath = New System.Windows.Forms.Button()
        Me.LouchemyPBX = New System.Windows.Forms.CheckBox()
        Me.OutNR = New System.Windows.Forms.CheckBox()
        Me.AutoStart = New System.Windows.Forms.CheckBox()
        Me.Autostop = New System.Windows.Forms.CheckBox()
        Me.AutoPFlag = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AutoPStop = New System.Windows.Forms.TextBox()
        Me.AutoPStart = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RingDown = New System.Windows.Forms.TextBox()
        Me.ManPause = New System.Windows.Forms.TextBox()
        Me.NoAnswer = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AutoLogin = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SekInt = New System.Windows.Forms.TextBox()
        Me.CAS = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Help01 = New System.Windows.Forms.Button()
        Me.ResPosition = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.NoTS = New System.Windows.Forms.CheckBox()
        Me.WQFrame = New System.Windows.Forms.CheckBox()
        Me.pmyPBX = New System.Windows.Forms.TextBox()
        Me.VersionName = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Hide2WQ = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ShowRP = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.iQMpassword = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.MiSSPort = New System.Windows.Forms.TextBox()
        Me.MSwapDD = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.MiSSIPadr = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Myk = New System.Windows.Forms.ComboBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.AdrrListbox = New System.Windows.Forms.ListBox()
        Me.OwnTCP = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Manual2WQ = New System.Windows.Forms.CheckBox()
        Me.Speeddial = New System.Windows.Forms.CheckBox()
        Me.SDforeground = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SpeedPath = New System.Windows.Forms.TextBox()
        Me.PublicSD = New System.Windows.Forms.CheckBox()
        Me.Back_Color = New System.Windows.Forms.Button()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Dark = New System.Windows.Forms.CheckBox()
        Me.Idle_BGD = New System.Windows.Forms.GroupBox()
        Me.Sample_group = New System.Windows.Forms.Label()
        Me.Sample_busy = New System.Windows.Forms.Label()
        Me.Sample_pres = New System.Windows.Forms.Label()
        Me.Sample_ring = New System.Windows.Forms.Label()
        Me.Sample_idle = New System.Windows.Forms.Label()
        Me.HideAgents = New System.Windows.Forms.CheckBox()
        Me.Hide2AGNT = New System.Windows.Forms.CheckBox()
        Me.Hide2Avatar = New System.Windows.Forms.CheckBox()
        Me.CFUClear = New System.Windows.Forms.CheckBox()
        Me.CFUDestination = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CFUonly = New System.Windows.Forms.CheckBox()
        Me.SignSynch = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.SetupT2S = New System.Windows.Forms.CheckBox()
        Me.NoteLab = New System.Windows.Forms.CheckBox()
        Me.OutConn = New System.Windows.Forms.CheckBox()
        Me.OutbConn = New System.Windows.Forms.CheckBox()
        Me.IVRmin = New System.Windows.Forms.CheckBox()
        Me.IVRname1 = New System.Windows.Forms.TextBox()
        Me.IVRpath1 = New System.Windows.Forms.TextBox()
        Me.ivrtry1 = New System.Windows.Forms.LinkLabel()
        Me.ButtSet1 = New System.Windows.Forms.Button()
        Me.IVRname4 = New System.Windows.Forms.TextBox()
        Me.IVRname3 = New System.Windows.Forms.TextBox()
        Me.IVRname2 = New System.Windows.Forms.TextBox()
        Me.ButtSet4 = New System.Windows.Forms.Button()
        Me.ButtSet3 = New System.Windows.Forms.Button()
        Me.ButtSet2 = New System.Windows.Forms.Button()
        Me.IVRpath2 = New System.Windows.Forms.TextBox()
        Me.IVRpath3 = New System.Windows.Forms.TextBox()
        Me.IVRpath4 = New System.Windows.Forms.TextBox()
        Me.ivrtry2 = New System.Windows.Forms.LinkLabel()
        Me.ivrtry3 = New System.Windows.Forms.LinkLabel()
        Me.ivrtry4 = New System.Windows.Forms.LinkLabel()
        Me.DTMFx1 = New System.Windows.Forms.TextBox()
        Me.DTMFt1 = New System.Windows.Forms.TextBox()
        Me.DTMFt4 = New System.Windows.Forms.TextBox()
        Me.DTMFx4 = New System.Windows.Forms.TextBox()
        Me.DTMFt3 = New System.Windows.Forms.TextBox()
        Me.DTMFx3 = New System.Windows.Forms.TextBox()
        Me.DTMFt10 = New System.Windows.Forms.TextBox()
        Me.DTMFx10 = New System.Windows.Forms.TextBox()
        Me.DTMFt9 = New System.Windows.Forms.TextBox()
        Me.DTMFx9 = New System.Windows.Forms.TextBox()
        Me.DTMFt8 = New System.Windows.Forms.TextBox()
        Me.DTMFx8 = New System.Windows.Forms.TextBox()
        Me.DTMFt7 = New System.Windows.Forms.TextBox()
        Me.DTMFx7 = New System.Windows.Forms.TextBox()
        Me.DTMFt6 = New System.Windows.Forms.TextBox()
        Me.DTMFx6 = New System.Windows.Forms.TextBox()
        Me.DTMFt5 = New System.Windows.Forms.TextBox()
        Me.DTMFx5 = New System.Windows.Forms.TextBox()
        Me.DTMFt2 = New System.Windows.Forms.TextBox()
        Me.DTMFx2 = New System.Windows.Forms.TextBox()
        Me.DTMFt12 = New System.Windows.Forms.TextBox()
        Me.DTMFx12 = New System.Windows.Forms.TextBox()
        Me.DTMFt15 = New System.Windows.Forms.TextBox()
        Me.DTMFx15 = New System.Windows.Forms.TextBox()
        Me.DTMFt16 = New System.Windows.Forms.TextBox()
        Me.DTMFx16 = New System.Windows.Forms.TextBox()
        Me.DTMFt17 = New System.Windows.Forms.TextBox()
        Me.DTMFx17 = New System.Windows.Forms.TextBox()
        Me.DTMFt18 = New System.Windows.Forms.TextBox()
        Me.DTMFx18 = New System.Windows.Forms.TextBox()
        Me.DTMFt19 = New System.Windows.Forms.TextBox()
        Me.DTMFx19 = New System.Windows.Forms.TextBox()
        Me.DTMFt20 = New System.Windows.Forms.TextBox()
        Me.DTMFx20 = New System.Windows.Forms.TextBox()
        Me.DTMFt13 = New System.Windows.Forms.TextBox()
        Me.DTMFx13 = New System.Windows.Forms.TextBox()
        Me.DTMFt14 = New System.Windows.Forms.TextBox()
        Me.DTMFx14 = New System.Windows.Forms.TextBox()
        Me.DTMFt11 = New System.Windows.Forms.TextBox()
        Me.DTMFx11 = New System.Windows.Forms.TextBox()
        Me.ShowStat = New System.Windows.Forms.CheckBox()
        Me.SupVis = New System.Windows.Forms.CheckBox()
        Me.Triggerbox1 = New System.Windows.Forms.TextBox()
        Me.Triggerbox2 = New System.Windows.Forms.TextBox()
        Me.Triggerbox4 = New System.Windows.Forms.TextBox()
        Me.Triggerbox3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LD3 = New System.Windows.Forms.Label()
        Me.LD2 = New System.Windows.Forms.Label()
        Me.LD1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.MultiMedia = New System.Windows.Forms.TabPage()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.LabTr4 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.LabTr3 = New System.Windows.Forms.Label()
        Me.MMgrab = New System.Windows.Forms.CheckBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Got1 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.LabTr2 = New System.Windows.Forms.Label()
        Me.LabTrigger = New System.Windows.Forms.Label()
        Me.LabTr1 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.MMlb = New System.Windows.Forms.ListBox()
        Me.MailStat = New System.Windows.Forms.CheckBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.AutoMailS = New System.Windows.Forms.CheckBox()
        CType(Me.SlidmyWQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slid2WQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Idle_BGD.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.MultiMedia.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.SuspendLayout()
        '
        'SechszehnZuNeun
        '
        Me.SechszehnZuNeun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SechszehnZuNeun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SechszehnZuNeun.Location = New System.Drawing.Point(13, 46)
        Me.SechszehnZuNeun.Name = "SechszehnZuNeun"
        Me.SechszehnZuNeun.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SechszehnZuNeun.Size = New System.Drawing.Size(155, 20)
        Me.SechszehnZuNeun.TabIndex = 163
        Me.SechszehnZuNeun.Text = "Width 1360 pixel 16:9"
        Me.SechszehnZuNeun.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.SechszehnZuNeun, "1360 x 600 pixel (for 16:9 screen), default = 800x600 pixel")
        Me.SechszehnZuNeun.UseVisualStyleBackColor = True
        '
        'DashTime
        '
        Me.DashTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DashTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DashTime.Location = New System.Drawing.Point(140, 138)
        Me.DashTime.MaxLength = 3
        Me.DashTime.Name = "DashTime"
        Me.DashTime.Size = New System.Drawing.Size(28, 20)
        Me.DashTime.TabIndex = 162
        Me.DashTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.DashTime, "Threshold for time bar 100% view in the Dashboard")
        '
        'DashCalls
        '
        Me.DashCalls.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DashCalls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DashCalls.Location = New System.Drawing.Point(140, 103)
        Me.DashCalls.MaxLength = 2
        Me.DashCalls.Name = "DashCalls"
        Me.DashCalls.Size = New System.Drawing.Size(28, 20)
        Me.DashCalls.TabIndex = 160
        Me.DashCalls.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.DashCalls, "Threshold for calls bar 100% view in the Dashboard")
        '
        'DashON
        '
        Me.DashON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DashON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DashON.Location = New System.Drawing.Point(13, 20)
        Me.DashON.Name = "DashON"
        Me.DashON.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DashON.Size = New System.Drawing.Size(155, 20)
        Me.DashON.TabIndex = 158
        Me.DashON.Text = "Work as Dashboard"
        Me.DashON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.DashON, "Switch on iQM grafical monitor for Dashboard and Supervisor")
        Me.DashON.UseVisualStyleBackColor = True
        '
        'Password
        '
        Me.Password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password.Location = New System.Drawing.Point(141, 130)
        Me.Password.MaxLength = 20
        Me.Password.Name = "Password"
        Me.Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password.Size = New System.Drawing.Size(136, 20)
        Me.Password.TabIndex = 158
        Me.ToolTip1.SetToolTip(Me.Password, "Password to protect this setup (blank = disabled)")
        '
        'AlarmPop
        '
        Me.AlarmPop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AlarmPop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AlarmPop.Location = New System.Drawing.Point(6, 71)
        Me.AlarmPop.Name = "AlarmPop"
        Me.AlarmPop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AlarmPop.Size = New System.Drawing.Size(204, 20)
        Me.AlarmPop.TabIndex = 157
        Me.AlarmPop.Text = "Pop-up/in foreground if warning"
        Me.AlarmPop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AlarmPop, "If the warning  triggers (red counter) the window pop up in foreground if in back" &
        "ground, if minimized in taskbar it will size up.")
        Me.AlarmPop.UseVisualStyleBackColor = True
        '
        'Sprache
        '
        Me.Sprache.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sprache.FormattingEnabled = True
        Me.Sprache.ItemHeight = 13
        Me.Sprache.Location = New System.Drawing.Point(135, 226)
        Me.Sprache.Name = "Sprache"
        Me.Sprache.Size = New System.Drawing.Size(75, 21)
        Me.Sprache.TabIndex = 45
        Me.Sprache.Text = "English"
        Me.ToolTip1.SetToolTip(Me.Sprache, "Select language (restart client after selection)")
        '
        'AlwaysFG
        '
        Me.AlwaysFG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AlwaysFG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlwaysFG.Location = New System.Drawing.Point(6, 19)
        Me.AlwaysFG.Name = "AlwaysFG"
        Me.AlwaysFG.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AlwaysFG.Size = New System.Drawing.Size(204, 20)
        Me.AlwaysFG.TabIndex = 154
        Me.AlwaysFG.Text = "Always in foreground"
        Me.AlwaysFG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AlwaysFG, "iQM-agend window is forced to be in foreground")
        Me.AlwaysFG.UseVisualStyleBackColor = True
        '
        'Docking
        '
        Me.Docking.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Docking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Docking.Location = New System.Drawing.Point(6, 45)
        Me.Docking.Name = "Docking"
        Me.Docking.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Docking.Size = New System.Drawing.Size(204, 20)
        Me.Docking.TabIndex = 156
        Me.Docking.Text = "Dock on Agentview"
        Me.Docking.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Docking, "All iQM-windows dock and will follow the Agent Main Window. ")
        Me.Docking.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Agent Name"
        Me.ToolTip1.SetToolTip(Me.Label1, "Common name (cn) of the agent phone (= Long Name in PBX!). For Hot-desking leave " &
        "this field blank.")
        '
        'iSSPort
        '
        Me.iSSPort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.iSSPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iSSPort.Location = New System.Drawing.Point(141, 41)
        Me.iSSPort.Name = "iSSPort"
        Me.iSSPort.Size = New System.Drawing.Size(53, 20)
        Me.iSSPort.TabIndex = 44
        Me.iSSPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.iSSPort, "Enter the port of the iQM Server. The iQM Server port is displayed in the iQM Ser" &
        "ver setup.")
        '
        'iSSIPadr
        '
        Me.iSSIPadr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.iSSIPadr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iSSIPadr.Location = New System.Drawing.Point(141, 15)
        Me.iSSIPadr.Name = "iSSIPadr"
        Me.iSSIPadr.Size = New System.Drawing.Size(112, 20)
        Me.iSSIPadr.TabIndex = 42
        Me.iSSIPadr.Text = "127.0.0.1"
        Me.iSSIPadr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.iSSIPadr, "Enter the IP address of the iQM Server. The iQM Server address is displayed in th" &
        "e iQM Server setup.")
        '
        'CN
        '
        Me.CN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CN.Location = New System.Drawing.Point(141, 20)
        Me.CN.Name = "CN"
        Me.CN.Size = New System.Drawing.Size(248, 20)
        Me.CN.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.CN, "(Long) Name of the agent phone (= Long Name in PBX!). For Hot-desking leave this " &
        "field blank.")
        '
        'KeyBON
        '
        Me.KeyBON.Checked = True
        Me.KeyBON.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KeyBON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyBON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.KeyBON.Location = New System.Drawing.Point(17, 45)
        Me.KeyBON.Name = "KeyBON"
        Me.KeyBON.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.KeyBON.Size = New System.Drawing.Size(204, 20)
        Me.KeyBON.TabIndex = 160
        Me.KeyBON.Text = "Use PC-Keyboard"
        Me.KeyBON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.KeyBON, "Use the Keyboard of the PC for answer and terminate calls if the iQM Window is ac" &
        "tive. Esc = release, Backspace = answer (in Headphone mode only).")
        Me.KeyBON.UseVisualStyleBackColor = True
        '
        'ShowAV
        '
        Me.ShowAV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowAV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ShowAV.Location = New System.Drawing.Point(13, 72)
        Me.ShowAV.Name = "ShowAV"
        Me.ShowAV.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowAV.Size = New System.Drawing.Size(155, 20)
        Me.ShowAV.TabIndex = 164
        Me.ShowAV.Text = "Show Agent View "
        Me.ShowAV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ShowAV, "If checked the agent main view is not hidden.")
        Me.ShowAV.UseVisualStyleBackColor = True
        '
        'SeeCalls
        '
        Me.SeeCalls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SeeCalls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SeeCalls.Location = New System.Drawing.Point(17, 71)
        Me.SeeCalls.Name = "SeeCalls"
        Me.SeeCalls.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SeeCalls.Size = New System.Drawing.Size(204, 20)
        Me.SeeCalls.TabIndex = 161
        Me.SeeCalls.Text = "See Calls of Agents"
        Me.SeeCalls.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.SeeCalls, "If checked the Agent can see the call partners of other Agents in the agent view " &
        "list")
        Me.SeeCalls.UseVisualStyleBackColor = True
        '
        'ENC2WQ
        '
        Me.ENC2WQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ENC2WQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ENC2WQ.Location = New System.Drawing.Point(26, 115)
        Me.ENC2WQ.Name = "ENC2WQ"
        Me.ENC2WQ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ENC2WQ.Size = New System.Drawing.Size(116, 20)
        Me.ENC2WQ.TabIndex = 163
        Me.ENC2WQ.Text = "more Calls in 2. WQ"
        Me.ENC2WQ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ENC2WQ, "Member of the 2nd WQ if in the second WQ are more calls then. 0 = member if just " &
        "one call is in the 2nd queue, 2 if there are at least 2 calls etc.")
        Me.ENC2WQ.UseVisualStyleBackColor = True
        '
        'ENCmyWQ
        '
        Me.ENCmyWQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ENCmyWQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ENCmyWQ.Location = New System.Drawing.Point(26, 29)
        Me.ENCmyWQ.Name = "ENCmyWQ"
        Me.ENCmyWQ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ENCmyWQ.Size = New System.Drawing.Size(116, 20)
        Me.ENCmyWQ.TabIndex = 162
        Me.ENCmyWQ.Text = "less Calls in my WQ"
        Me.ENCmyWQ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ENCmyWQ, "Member of the 2nd WQ if in my waiting queue are less than x calls. 0 = switched o" &
        "ff, 1 = just if there are no calls in my Queue, etc.")
        Me.ENCmyWQ.UseVisualStyleBackColor = True
        '
        'SlidmyWQ
        '
        Me.SlidmyWQ.LargeChange = 1
        Me.SlidmyWQ.Location = New System.Drawing.Point(201, 26)
        Me.SlidmyWQ.Maximum = 20
        Me.SlidmyWQ.Name = "SlidmyWQ"
        Me.SlidmyWQ.Size = New System.Drawing.Size(300, 45)
        Me.SlidmyWQ.TabIndex = 164
        Me.ToolTip1.SetToolTip(Me.SlidmyWQ, "Member of the 2nd WQ if in my waiting queue are less than x calls. 0 = switched o" &
        "ff, 1 = just if there are no calls in my Queue, etc.")
        '
        'Slid2WQ
        '
        Me.Slid2WQ.LargeChange = 1
        Me.Slid2WQ.Location = New System.Drawing.Point(201, 113)
        Me.Slid2WQ.Maximum = 20
        Me.Slid2WQ.Name = "Slid2WQ"
        Me.Slid2WQ.Size = New System.Drawing.Size(300, 45)
        Me.Slid2WQ.TabIndex = 165
        Me.ToolTip1.SetToolTip(Me.Slid2WQ, "Member of the 2nd WQ if in the second WQ are more calls then. 0 = member if just " &
        "one call is in the 2nd queue, 2 if there are at least 2 calls etc.")
        '
        'NCmyWQ
        '
        Me.NCmyWQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NCmyWQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCmyWQ.Location = New System.Drawing.Point(493, 26)
        Me.NCmyWQ.Name = "NCmyWQ"
        Me.NCmyWQ.Size = New System.Drawing.Size(27, 17)
        Me.NCmyWQ.TabIndex = 159
        Me.NCmyWQ.Text = "0"
        Me.NCmyWQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.NCmyWQ, "Member of the 2nd WQ if in my waiting queue are less than x calls. 0 = switched o" &
        "ff, 1 = just if there are no calls in my Queue, etc.")
        '
        'NC2WQ
        '
        Me.NC2WQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NC2WQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NC2WQ.Location = New System.Drawing.Point(493, 113)
        Me.NC2WQ.Name = "NC2WQ"
        Me.NC2WQ.Size = New System.Drawing.Size(27, 17)
        Me.NC2WQ.TabIndex = 166
        Me.NC2WQ.Text = "0"
        Me.NC2WQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.NC2WQ, "Member of the 2nd WQ if in the second WQ are more calls then. 0 = member if just o" &
        "ne call is in the 2nd queue, 2 if there are at least 2 calls etc.")
        '
        'PriomyWQ
        '
        Me.PriomyWQ.AutoSize = True
        Me.PriomyWQ.Checked = True
        Me.PriomyWQ.Location = New System.Drawing.Point(160, 409)
        Me.PriomyWQ.Name = "PriomyWQ"
        Me.PriomyWQ.Size = New System.Drawing.Size(80, 17)
        Me.PriomyWQ.TabIndex = 167
        Me.PriomyWQ.TabStop = True
        Me.PriomyWQ.Text = "myWQ prio."
        Me.ToolTip1.SetToolTip(Me.PriomyWQ, "Calls in my WQ have priority")
        Me.PriomyWQ.UseVisualStyleBackColor = True
        Me.PriomyWQ.Visible = False
        '
        'Prio2WQ
        '
        Me.Prio2WQ.AutoSize = True
        Me.Prio2WQ.Location = New System.Drawing.Point(37, 409)
        Me.Prio2WQ.Name = "Prio2WQ"
        Me.Prio2WQ.Size = New System.Drawing.Size(85, 17)
        Me.Prio2WQ.TabIndex = 168
        Me.Prio2WQ.Text = "2ndWQ prio."
        Me.ToolTip1.SetToolTip(Me.Prio2WQ, "Calls in the 2econd WQ have priority")
        Me.Prio2WQ.UseVisualStyleBackColor = True
        Me.Prio2WQ.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 92)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(172, 13)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "In PBX detected IP-Phone address"
        Me.ToolTip1.SetToolTip(Me.Label15, "IP-Address of the IP-Phone detected, if 0.0.0.0 no address found in PBX configura" &
        "tion for this user")
        '
        'IpPhone
        '
        Me.IpPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IpPhone.Location = New System.Drawing.Point(194, 92)
        Me.IpPhone.Name = "IpPhone"
        Me.IpPhone.Size = New System.Drawing.Size(99, 13)
        Me.IpPhone.TabIndex = 46
        Me.IpPhone.Text = "0.0.0.0"
        Me.ToolTip1.SetToolTip(Me.IpPhone, "IP-Address of the IP-Phone detected, if 0.0.0.0 no address found in PBX configura" &
        "tion for this user")
        '
        'TypePhone
        '
        Me.TypePhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypePhone.Location = New System.Drawing.Point(310, 92)
        Me.TypePhone.Name = "TypePhone"
        Me.TypePhone.Size = New System.Drawing.Size(58, 13)
        Me.TypePhone.TabIndex = 48
        Me.TypePhone.Text = "-"
        Me.ToolTip1.SetToolTip(Me.TypePhone, "Type of IP-Phone detected")
        '
        'PhonePW
        '
        Me.PhonePW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhonePW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhonePW.Location = New System.Drawing.Point(210, 57)
        Me.PhonePW.MaxLength = 20
        Me.PhonePW.Name = "PhonePW"
        Me.PhonePW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PhonePW.Size = New System.Drawing.Size(63, 20)
        Me.PhonePW.TabIndex = 160
        Me.ToolTip1.SetToolTip(Me.PhonePW, "Password of the Agent Phone in the PBX (not in the set)")
        Me.PhonePW.Visible = False
        '
        'Skin
        '
        Me.Skin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Skin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Skin.Location = New System.Drawing.Point(14, 97)
        Me.Skin.Name = "Skin"
        Me.Skin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Skin.Size = New System.Drawing.Size(207, 20)
        Me.Skin.TabIndex = 162
        Me.Skin.Text = "Hide avatar "
        Me.Skin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Skin, "If checked the button (avatar) for check in/out and status of the first (main) WQ" &
        " is hided. ")
        Me.Skin.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 114)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 13)
        Me.Label19.TabIndex = 164
        Me.Label19.Text = "IP-Address of the PBX"
        Me.ToolTip1.SetToolTip(Me.Label19, "The iQM-Server work on the following PBX IP-address")
        '
        'IPPBX
        '
        Me.IPPBX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPPBX.Location = New System.Drawing.Point(194, 114)
        Me.IPPBX.Name = "IPPBX"
        Me.IPPBX.Size = New System.Drawing.Size(141, 13)
        Me.IPPBX.TabIndex = 165
        Me.IPPBX.Text = "0.0.0.0"
        Me.ToolTip1.SetToolTip(Me.IPPBX, "The iQM-Server work on the following PBX IP-address")
        '
        'AutoLaunch
        '
        Me.AutoLaunch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoLaunch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AutoLaunch.Location = New System.Drawing.Point(15, 122)
        Me.AutoLaunch.Name = "AutoLaunch"
        Me.AutoLaunch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AutoLaunch.Size = New System.Drawing.Size(119, 20)
        Me.AutoLaunch.TabIndex = 163
        Me.AutoLaunch.Text = "AutoLaunch"
        Me.AutoLaunch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AutoLaunch, "The application is launched automatically each time a call came in. Only for exter" &
        "nal programms usefully (not for myPBX)")
        Me.AutoLaunch.UseVisualStyleBackColor = True
        '
        'ShowmyPBX
        '
        Me.ShowmyPBX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowmyPBX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ShowmyPBX.Location = New System.Drawing.Point(15, 148)
        Me.ShowmyPBX.Name = "ShowmyPBX"
        Me.ShowmyPBX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowmyPBX.Size = New System.Drawing.Size(119, 20)
        Me.ShowmyPBX.TabIndex = 163
        Me.ShowmyPBX.Text = "Manual Launch"
        Me.ShowmyPBX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ShowmyPBX, "If checked the a botton for manual launch is viewed")
        Me.ShowmyPBX.UseVisualStyleBackColor = True
        '
        'DoMyPBX
        '
        Me.DoMyPBX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DoMyPBX.Location = New System.Drawing.Point(292, 22)
        Me.DoMyPBX.Name = "DoMyPBX"
        Me.DoMyPBX.Size = New System.Drawing.Size(100, 25)
        Me.DoMyPBX.TabIndex = 166
        Me.DoMyPBX.Text = "Set myPBX"
        Me.ToolTip1.SetToolTip(Me.DoMyPBX, "Set the path fpr the myPBX web client")
        Me.DoMyPBX.UseVisualStyleBackColor = True
        Me.DoMyPBX.Visible = False
        '
        'PathmyPBX
        '
        Me.PathmyPBX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathmyPBX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathmyPBX.Location = New System.Drawing.Point(102, 36)
        Me.PathmyPBX.Name = "PathmyPBX"
        Me.PathmyPBX.Size = New System.Drawing.Size(415, 20)
        Me.PathmyPBX.TabIndex = 164
        Me.ToolTip1.SetToolTip(Me.PathmyPBX, "Displays the lounched path (can be directly modified f.e. http://www.spiegel.de)")
        '
        'AddCN
        '
        Me.AddCN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AddCN.Location = New System.Drawing.Point(15, 73)
        Me.AddCN.Name = "AddCN"
        Me.AddCN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AddCN.Size = New System.Drawing.Size(119, 20)
        Me.AddCN.TabIndex = 169
        Me.AddCN.Text = "Add calling number"
        Me.AddCN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AddCN, "Add automatically the calling number (called number in case of outbound)")
        Me.AddCN.UseVisualStyleBackColor = True
        '
        'LocalKonf
        '
        Me.LocalKonf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LocalKonf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LocalKonf.Location = New System.Drawing.Point(594, 356)
        Me.LocalKonf.Name = "LocalKonf"
        Me.LocalKonf.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LocalKonf.Size = New System.Drawing.Size(109, 20)
        Me.LocalKonf.TabIndex = 165
        Me.LocalKonf.Text = "Save setup local"
        Me.LocalKonf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.LocalKonf, "If checked the setup file is saved in the directory where this software is runnin" &
        "g (default = user directory). Note that the user must have write and read rights" &
        " in this directory. ")
        Me.LocalKonf.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 67)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(122, 13)
        Me.Label17.TabIndex = 167
        Me.Label17.Text = "IP-Address of the Phone"
        Me.ToolTip1.SetToolTip(Me.Label17, "If Hot-desking (free seeding) is off do not enter any data in this field. IP addr" &
        "ess in this field will switch on the feature Hot-Desking.")
        '
        'IpPhoneAdr
        '
        Me.IpPhoneAdr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IpPhoneAdr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IpPhoneAdr.Location = New System.Drawing.Point(141, 65)
        Me.IpPhoneAdr.Name = "IpPhoneAdr"
        Me.IpPhoneAdr.Size = New System.Drawing.Size(136, 20)
        Me.IpPhoneAdr.TabIndex = 166
        Me.ToolTip1.SetToolTip(Me.IpPhoneAdr, "IP-Address of the agent phone, only necessary with hot-desking ")
        '
        'IVRJobs
        '
        Me.IVRJobs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IVRJobs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.IVRJobs.Location = New System.Drawing.Point(17, 123)
        Me.IVRJobs.Name = "IVRJobs"
        Me.IVRJobs.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.IVRJobs.Size = New System.Drawing.Size(204, 20)
        Me.IVRJobs.TabIndex = 163
        Me.IVRJobs.Text = "CBR Jobs ON"
        Me.IVRJobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.IVRJobs, "If checked the CBR window can be opened")
        Me.IVRJobs.UseVisualStyleBackColor = True
        '
        'WriteLouncheFile
        '
        Me.WriteLouncheFile.AutoSize = True
        Me.WriteLouncheFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WriteLouncheFile.Location = New System.Drawing.Point(148, 101)
        Me.WriteLouncheFile.Name = "WriteLouncheFile"
        Me.WriteLouncheFile.Size = New System.Drawing.Size(83, 17)
        Me.WriteLouncheFile.TabIndex = 180
        Me.WriteLouncheFile.TabStop = True
        Me.WriteLouncheFile.Text = "write in a file"
        Me.ToolTip1.SetToolTip(Me.WriteLouncheFile, "If checked the calling number will be written in a file named ""mycall.txt""")
        Me.WriteLouncheFile.UseVisualStyleBackColor = True
        '
        'LaunDBG
        '
        Me.LaunDBG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LaunDBG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LaunDBG.Location = New System.Drawing.Point(15, 174)
        Me.LaunDBG.Name = "LaunDBG"
        Me.LaunDBG.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LaunDBG.Size = New System.Drawing.Size(119, 20)
        Me.LaunDBG.TabIndex = 178
        Me.LaunDBG.Text = "Debug ON"
        Me.LaunDBG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LaunDBG.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.LaunDBG, "Write the lounch sting in the telbeZas_Event_Log.txt file")
        Me.LaunDBG.UseVisualStyleBackColor = True
        '
        'BlockMC
        '
        Me.BlockMC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BlockMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.BlockMC.Location = New System.Drawing.Point(369, 126)
        Me.BlockMC.Name = "BlockMC"
        Me.BlockMC.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BlockMC.Size = New System.Drawing.Size(119, 20)
        Me.BlockMC.TabIndex = 177
        Me.BlockMC.Text = "Block Multicall"
        Me.BlockMC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.BlockMC, "If the process is jet running it can not be started again")
        Me.BlockMC.UseVisualStyleBackColor = True
        Me.BlockMC.Visible = False
        '
        'Instring
        '
        Me.Instring.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Instring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Instring.Location = New System.Drawing.Point(343, 75)
        Me.Instring.MaxLength = 20
        Me.Instring.Name = "Instring"
        Me.Instring.Size = New System.Drawing.Size(63, 20)
        Me.Instring.TabIndex = 176
        Me.ToolTip1.SetToolTip(Me.Instring, "Enter the String between the precess and the number (f.e. /)")
        '
        'Addinstring
        '
        Me.Addinstring.AutoSize = True
        Me.Addinstring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addinstring.Location = New System.Drawing.Point(258, 78)
        Me.Addinstring.Name = "Addinstring"
        Me.Addinstring.Size = New System.Drawing.Size(79, 17)
        Me.Addinstring.TabIndex = 175
        Me.Addinstring.TabStop = True
        Me.Addinstring.Text = "add instring"
        Me.ToolTip1.SetToolTip(Me.Addinstring, "The number is part of the Lounch Path")
        Me.Addinstring.UseVisualStyleBackColor = True
        '
        'AddasArgument
        '
        Me.AddasArgument.AutoSize = True
        Me.AddasArgument.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddasArgument.Location = New System.Drawing.Point(148, 78)
        Me.AddasArgument.Name = "AddasArgument"
        Me.AddasArgument.Size = New System.Drawing.Size(104, 17)
        Me.AddasArgument.TabIndex = 174
        Me.AddasArgument.TabStop = True
        Me.AddasArgument.Text = "add as argument"
        Me.ToolTip1.SetToolTip(Me.AddasArgument, "The number will be passed as an argument (process.start method (filename, argumen" &
        "ts))")
        Me.AddasArgument.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(17, 38)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(68, 13)
        Me.Label20.TabIndex = 173
        Me.Label20.Text = "Launch Path"
        Me.ToolTip1.SetToolTip(Me.Label20, "Displays the lounched path (can be directly modified f.e. http://www.spiegel.de)")
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(398, 53)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 25)
        Me.Button2.TabIndex = 172
        Me.Button2.Text = "+Password"
        Me.ToolTip1.SetToolTip(Me.Button2, "add password")
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'UserB
        '
        Me.UserB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserB.Location = New System.Drawing.Point(398, 22)
        Me.UserB.Name = "UserB"
        Me.UserB.Size = New System.Drawing.Size(100, 25)
        Me.UserB.TabIndex = 171
        Me.UserB.Text = "+User"
        Me.ToolTip1.SetToolTip(Me.UserB, "add user")
        Me.UserB.UseVisualStyleBackColor = True
        Me.UserB.Visible = False
        '
        'Lang
        '
        Me.Lang.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lang.Location = New System.Drawing.Point(292, 53)
        Me.Lang.Name = "Lang"
        Me.Lang.Size = New System.Drawing.Size(100, 25)
        Me.Lang.TabIndex = 170
        Me.Lang.Text = "+Language"
        Me.ToolTip1.SetToolTip(Me.Lang, "add language option")
        Me.Lang.UseVisualStyleBackColor = True
        Me.Lang.Visible = False
        '
        'HideUnreg
        '
        Me.HideUnreg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideUnreg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.HideUnreg.Location = New System.Drawing.Point(6, 175)
        Me.HideUnreg.Name = "HideUnreg"
        Me.HideUnreg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.HideUnreg.Size = New System.Drawing.Size(204, 20)
        Me.HideUnreg.TabIndex = 164
        Me.HideUnreg.Text = "Hide unregistered Agents"
        Me.HideUnreg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.HideUnreg, "If checked the Agent List shows just registered Agents, unregistered Agents are h" &
        "idden.")
        Me.HideUnreg.UseVisualStyleBackColor = True
        '
        'LogOther
        '
        Me.LogOther.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LogOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogOther.Location = New System.Drawing.Point(17, 19)
        Me.LogOther.Name = "LogOther"
        Me.LogOther.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LogOther.Size = New System.Drawing.Size(204, 20)
        Me.LogOther.TabIndex = 165
        Me.LogOther.Text = "Allow login/out on other Agents"
        Me.LogOther.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.LogOther, "If checked a double click in the status row of an agent in the agent view will to" &
        "ggle his group status.")
        Me.LogOther.UseVisualStyleBackColor = True
        '
        'RRWert
        '
        Me.RRWert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RRWert.FormattingEnabled = True
        Me.RRWert.ItemHeight = 13
        Me.RRWert.Items.AddRange(New Object() {"20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.RRWert.Location = New System.Drawing.Point(172, 253)
        Me.RRWert.Name = "RRWert"
        Me.RRWert.Size = New System.Drawing.Size(38, 21)
        Me.RRWert.TabIndex = 166
        Me.RRWert.Text = "20"
        Me.ToolTip1.SetToolTip(Me.RRWert, "If more than indicated value of abandoned calls are in the recall list a warning" &
        " symbol is displayed in the main view.")
        '
        'iQM_Server
        '
        Me.iQM_Server.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.iQM_Server.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.iQM_Server.Location = New System.Drawing.Point(6, 19)
        Me.iQM_Server.Name = "iQM_Server"
        Me.iQM_Server.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.iQM_Server.Size = New System.Drawing.Size(162, 20)
        Me.iQM_Server.TabIndex = 165
        Me.iQM_Server.Text = "Work as iQM Admin"
        Me.iQM_Server.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.iQM_Server, "If checked the iQM Server can be controlled from remote ")
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
