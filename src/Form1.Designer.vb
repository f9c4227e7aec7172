Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ServerStat As System.Windows.Forms.Label
    Friend WithEvents PBXStatus As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TC01S As System.Windows.Forms.TextBox
    Friend WithEvents TC01M As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LD1 As System.Windows.Forms.Label
    Friend WithEvents LD2 As System.Windows.Forms.Label
    Friend WithEvents LD3 As System.Windows.Forms.Label
    Friend WithEvents AgntStat As System.Windows.Forms.Label
    Friend WithEvents AkTimer As System.Windows.Forms.Timer
    Friend WithEvents Arbeitsbuffer As System.Windows.Forms.ListBox
    Friend WithEvents GoKonfig As System.Windows.Forms.Button
    Friend WithEvents StatChange As System.Windows.Forms.Button
    Friend WithEvents DummyOff As System.Windows.Forms.Label
    Friend WithEvents DummyOn As System.Windows.Forms.Label
    Friend WithEvents LD5 As System.Windows.Forms.Label
    Friend WithEvents LD8 As System.Windows.Forms.Label
    Friend WithEvents LD6 As System.Windows.Forms.Label
    Friend WithEvents LD4 As System.Windows.Forms.Label
    Friend WithEvents PWTB As System.Windows.Forms.TextBox
    Friend WithEvents LD7 As System.Windows.Forms.Label
    Friend WithEvents PLabel1 As System.Windows.Forms.Label
    Friend WithEvents PauseLabel As System.Windows.Forms.Label
    Friend WithEvents KebTimer As System.Windows.Forms.Timer
    Friend WithEvents LD9 As System.Windows.Forms.Label
    Friend WithEvents APP As System.Windows.Forms.Panel
    Friend WithEvents APEs As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents APEm As System.Windows.Forms.TextBox
    Friend WithEvents APEh As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents APpannel As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents APSs As System.Windows.Forms.TextBox
    Friend WithEvents APSm As System.Windows.Forms.TextBox
    Friend WithEvents APSh As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ueberschrift As System.Windows.Forms.Label
    Friend WithEvents ExitBut As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MyPBXstart As System.Windows.Forms.Button
    Friend WithEvents CFCNT As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MyHelp As System.Windows.Forms.Button
    Friend WithEvents FerneRN As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents InnoUeberschrift As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents AbList2 As System.Windows.Forms.Label
    Friend WithEvents BusyKreis As System.Windows.Forms.PictureBox
    Friend WithEvents CFCNT2 As System.Windows.Forms.Label
    Friend WithEvents AutoPto As System.Windows.Forms.Label
    Friend WithEvents MissC As System.Windows.Forms.Button
    Friend WithEvents LCW01 As System.Windows.Forms.Label
    Friend WithEvents LCA01 As System.Windows.Forms.Label
    Friend WithEvents LTC01 As System.Windows.Forms.Label
    Friend WithEvents SWmissCalls As System.Windows.Forms.Button
    Friend WithEvents LAG03 As System.Windows.Forms.Label
    Friend WithEvents LAG02 As System.Windows.Forms.Label
    Friend WithEvents LCW02 As System.Windows.Forms.Label
    Friend WithEvents LARZ As System.Windows.Forms.Label
    Friend WithEvents WrapupCNT As System.Windows.Forms.Label
    Friend WithEvents NachbeAUS As System.Windows.Forms.Button
    Friend WithEvents SprZ As System.Windows.Forms.Label
    Friend WithEvents SecWQChange As System.Windows.Forms.Button
    Friend WithEvents GR02 As System.Windows.Forms.Label
    Friend WithEvents Myfocus As System.Windows.Forms.Panel
    Friend WithEvents ConMS1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents WQ As System.Windows.Forms.ToolStripMenuItem

    'Hinweis: Die folgende Prozedur ist fuer den Windows Form-Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.AkTimer = New System.Windows.Forms.Timer(Me.components)
        Me.KebTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TTStimer = New System.Windows.Forms.Timer(Me.components)
        Me.Mitternacht = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ConMS1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.WQ = New System.Windows.Forms.ToolStripMenuItem()
        Me.LostCalls = New System.Windows.Forms.ToolStripMenuItem()
        Me.Agents = New System.Windows.Forms.ToolStripMenuItem()
        Me.miBraille = New System.Windows.Forms.ToolStripMenuItem()
        Me.Dash = New System.Windows.Forms.ToolStripMenuItem()
        Me.miIVR = New System.Windows.Forms.ToolStripMenuItem()
        Me.Speed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Setup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivityC = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoML = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConHelp = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.About = New System.Windows.Forms.ToolStripMenuItem()
        Me.InnoUeberschrift = New System.Windows.Forms.Label()
        Me.PLabel1 = New System.Windows.Forms.Label()
        Me.PWTB = New System.Windows.Forms.TextBox()
        Me.MyHelp = New System.Windows.Forms.Button()
        Me.GoKonfig = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ExitBut = New System.Windows.Forms.Button()
        Me.StatChange = New System.Windows.Forms.Button()
        Me.Ueberschrift = New System.Windows.Forms.Label()
        Me.AgntStat = New System.Windows.Forms.Label()
        Me.BusyKreis = New System.Windows.Forms.PictureBox()
        Me.MissC = New System.Windows.Forms.Button()
        Me.SecWQChange = New System.Windows.Forms.Button()
        Me.SWSource = New System.Windows.Forms.Label()
        Me.AutoWQ2 = New System.Windows.Forms.Button()
        Me.SwqBusyKreis = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AutoPto = New System.Windows.Forms.Label()
        Me.Lab2wq = New System.Windows.Forms.Label()
        Me.MyPBXstart = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LCW01 = New System.Windows.Forms.Label()
        Me.LCW02 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LARZ = New System.Windows.Forms.Label()
        Me.SprZ = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LAG02 = New System.Windows.Forms.Label()
        Me.GR02 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.LAG03 = New System.Windows.Forms.Label()
        Me.GR03 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LCA01 = New System.Windows.Forms.Label()
        Me.AbList2 = New System.Windows.Forms.Label()
        Me.SWmissCalls = New System.Windows.Forms.Button()
        Me.FerneRN = New System.Windows.Forms.Label()
        Me.LTC01 = New System.Windows.Forms.Label()
        Me.CFCNT2 = New System.Windows.Forms.Label()
        Me.CFCNT = New System.Windows.Forms.TextBox()
        Me.WarnNoAnsw = New System.Windows.Forms.Button()
        Me.WarpLabel = New System.Windows.Forms.Label()
        Me.WrapupCNT = New System.Windows.Forms.Label()
        Me.NachbeAUS = New System.Windows.Forms.Button()
        Me.LabFromWQ = New System.Windows.Forms.Label()
        Me.TC01M = New System.Windows.Forms.TextBox()
        Me.TC01S = New System.Windows.Forms.TextBox()
        Me.APpannel = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.APSh = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.APSm = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.APSs = New System.Windows.Forms.TextBox()
        Me.iQMMaster = New System.Windows.Forms.Label()
        Me.ServerStat = New System.Windows.Forms.Label()
        Me.PBXStatus = New System.Windows.Forms.Label()
        Me.APP = New System.Windows.Forms.Panel()
        Me.PauseLabel = New System.Windows.Forms.Label()
        Me.APEh = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.APEm = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.APEs = New System.Windows.Forms.TextBox()
        Me.NoteBox = New System.Windows.Forms.ListBox()
        Me.MyNoteNumber = New System.Windows.Forms.TextBox()
        Me.NoteSave = New System.Windows.Forms.Button()
        Me.Notedelete = New System.Windows.Forms.Button()
        Me.Note2IVR = New System.Windows.Forms.Label()
        Me.NoteText = New System.Windows.Forms.TextBox()
        Me.Lab_CBR1 = New System.Windows.Forms.Label()
        Me.Lab_CBR2 = New System.Windows.Forms.Label()
        Me.Lab_CBR3 = New System.Windows.Forms.Label()
        Me.Lab_CBR4 = New System.Windows.Forms.Label()
        Me.CBRLabel = New System.Windows.Forms.Label()
        Me.CBinWork = New System.Windows.Forms.Label()
        Me.Arbeitsbuffer = New System.Windows.Forms.ListBox()
        Me.MArbeitsbuffer = New System.Windows.Forms.ListBox()
        Me.VoiceQueue = New System.Windows.Forms.ListBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Myfocus = New System.Windows.Forms.Panel()
        Me.LD1 = New System.Windows.Forms.Label()
        Me.LD2 = New System.Windows.Forms.Label()
        Me.LD3 = New System.Windows.Forms.Label()
        Me.LD4 = New System.Windows.Forms.Label()
        Me.LD5 = New System.Windows.Forms.Label()
        Me.LD6 = New System.Windows.Forms.Label()
        Me.LD7 = New System.Windows.Forms.Label()
        Me.LD8 = New System.Windows.Forms.Label()
        Me.LD9 = New System.Windows.Forms.Label()
        Me.DummyOn = New System.Windows.Forms.Label()
        Me.DummyOff = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.emGR = New System.Windows.Forms.Button()
        Me.apGR = New System.Windows.Forms.Button()
        Me.ConMS1.SuspendLayout()
        Me.ConHelp.SuspendLayout()
        Me.APpannel.SuspendLayout()
        Me.APP.SuspendLayout()
        CType(Me.BusyKreis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwqBusyKreis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1, Timer2 (Server- und Master-Leser)
        '
        Me.Timer1.Interval = 100
        Me.Timer2.Interval = 100
        '
        'AkTimer (zaehlt Sekunden), KebTimer (Tastatur und Sprachausgabe), TTStimer, Mitternacht;
        'eingeschaltet werden sie vom Code (Form1_Load, setup_lesen)
        '
        Me.AkTimer.Interval = 1000
        Me.KebTimer.Interval = 100
        Me.TTStimer.Interval = 500
        Me.Mitternacht.Interval = 60000
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = My.Resources.Resources.Agent_10
        Me.NotifyIcon1.Text = "Queue Monitor Client"
        Me.NotifyIcon1.Visible = True
        '
        'ConMS1
        '
        Me.ConMS1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WQ, Me.LostCalls, Me.Agents, Me.miBraille, Me.Dash, Me.miIVR, Me.Speed, Me.ToolStripSeparator1, Me.Setup, Me.ActivityC, Me.AutoML})
        Me.ConMS1.Name = "ConMS1"
        Me.WQ.CheckOnClick = True
        Me.WQ.Name = "WQ"
        Me.WQ.Text = "Waiting queue"
        Me.LostCalls.CheckOnClick = True
        Me.LostCalls.Name = "LostCalls"
        Me.LostCalls.Text = "Abandoned"
        Me.Agents.CheckOnClick = True
        Me.Agents.Name = "Agents"
        Me.Agents.Text = "Agents"
        Me.miBraille.CheckOnClick = True
        Me.miBraille.Name = "miBraille"
        Me.miBraille.Text = "Braille"
        Me.Dash.CheckOnClick = True
        Me.Dash.Name = "Dash"
        Me.Dash.Text = "Dashboard"
        Me.miIVR.CheckOnClick = True
        Me.miIVR.Name = "miIVR"
        Me.miIVR.Text = "IVR"
        Me.miIVR.Visible = False
        Me.Speed.CheckOnClick = True
        Me.Speed.Name = "Speed"
        Me.Speed.Text = "Speed dial"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.Setup.Name = "Setup"
        Me.Setup.Text = "Setup"
        Me.ActivityC.CheckOnClick = True
        Me.ActivityC.Name = "ActivityC"
        Me.ActivityC.Text = "act. control"
        Me.ActivityC.Visible = False
        Me.AutoML.CheckOnClick = True
        Me.AutoML.Name = "AutoML"
        Me.AutoML.Text = "Auto launch"
        '
        'ConHelp
        '
        Me.ConHelp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Help, Me.ToolStripSeparator2, Me.About})
        Me.ConHelp.Name = "ConHelp"
        Me.Help.Name = "Help"
        Me.Help.Text = "Help"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.About.Name = "About"
        Me.About.Text = "About"
        '
        'InnoUeberschrift
        '
        Me.InnoUeberschrift.BackColor = System.Drawing.Color.Black
        Me.InnoUeberschrift.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InnoUeberschrift.ForeColor = System.Drawing.Color.White
        Me.InnoUeberschrift.Location = New System.Drawing.Point(0, 0)
        Me.InnoUeberschrift.Name = "InnoUeberschrift"
        Me.InnoUeberschrift.Size = New System.Drawing.Size(270, 26)
        Me.InnoUeberschrift.Text = "Queue Monitor"
        Me.InnoUeberschrift.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PLabel1
        '
        Me.PLabel1.BackColor = System.Drawing.Color.Black
        Me.PLabel1.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.PLabel1.ForeColor = System.Drawing.Color.White
        Me.PLabel1.Location = New System.Drawing.Point(60, 6)
        Me.PLabel1.Name = "PLabel1"
        Me.PLabel1.Size = New System.Drawing.Size(57, 17)
        Me.PLabel1.Text = "Password"
        Me.PLabel1.Visible = False
        '
        'PWTB
        '
        Me.PWTB.BackColor = System.Drawing.Color.DarkGray
        Me.PWTB.Location = New System.Drawing.Point(118, 4)
        Me.PWTB.Name = "PWTB"
        Me.PWTB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PWTB.Size = New System.Drawing.Size(50, 20)
        Me.PWTB.TabStop = False
        Me.PWTB.Visible = False
        '
        'MyHelp
        '
        Me.MyHelp.BackColor = System.Drawing.Color.Black
        Me.MyHelp.BackgroundImage = My.Resources.Resources.hilfe
        Me.MyHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.MyHelp.FlatAppearance.BorderSize = 0
        Me.MyHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MyHelp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MyHelp.ForeColor = System.Drawing.Color.White
        Me.MyHelp.Location = New System.Drawing.Point(172, 3)
        Me.MyHelp.Name = "MyHelp"
        Me.MyHelp.Size = New System.Drawing.Size(21, 21)
        Me.MyHelp.TabStop = False
        Me.MyHelp.Text = "?"
        Me.ToolTip1.SetToolTip(Me.MyHelp, "Help")
        Me.MyHelp.UseVisualStyleBackColor = False
        '
        'GoKonfig
        '
        Me.GoKonfig.BackColor = System.Drawing.Color.Black
        Me.GoKonfig.BackgroundImage = My.Resources.Resources.einstellungen_inaktiv
        Me.GoKonfig.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GoKonfig.FlatAppearance.BorderSize = 0
        Me.GoKonfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GoKonfig.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GoKonfig.ForeColor = System.Drawing.Color.White
        Me.GoKonfig.Location = New System.Drawing.Point(196, 3)
        Me.GoKonfig.Name = "GoKonfig"
        Me.GoKonfig.Size = New System.Drawing.Size(21, 21)
        Me.GoKonfig.TabStop = False
        Me.GoKonfig.Text = "="
        Me.ToolTip1.SetToolTip(Me.GoKonfig, "Menu / configuration")
        Me.GoKonfig.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.BackgroundImage = My.Resources.Resources.Klein
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(220, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 21)
        Me.Button1.TabStop = False
        Me.Button1.Text = "_"
        Me.ToolTip1.SetToolTip(Me.Button1, "minimize to the taskbar")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ExitBut
        '
        Me.ExitBut.BackColor = System.Drawing.Color.Black
        Me.ExitBut.BackgroundImage = My.Resources.Resources.abbrechen
        Me.ExitBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ExitBut.FlatAppearance.BorderSize = 0
        Me.ExitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitBut.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ExitBut.ForeColor = System.Drawing.Color.White
        Me.ExitBut.Location = New System.Drawing.Point(244, 3)
        Me.ExitBut.Name = "ExitBut"
        Me.ExitBut.Size = New System.Drawing.Size(21, 21)
        Me.ExitBut.TabStop = False
        Me.ExitBut.Text = "X"
        Me.ToolTip1.SetToolTip(Me.ExitBut, "Exit")
        Me.ExitBut.UseVisualStyleBackColor = False
        '
        'StatChange (Haupt-WQ an/ab)
        '
        Me.StatChange.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.StatChange.BackgroundImage = My.Resources.Resources.hoerer_grau
        Me.StatChange.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.StatChange.FlatAppearance.BorderSize = 0
        Me.StatChange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatChange.Location = New System.Drawing.Point(6, 30)
        Me.StatChange.Name = "StatChange"
        Me.StatChange.Size = New System.Drawing.Size(40, 40)
        Me.StatChange.TabStop = False
        Me.ToolTip1.SetToolTip(Me.StatChange, "sign in/out")
        Me.StatChange.UseVisualStyleBackColor = False
        Me.StatChange.Visible = False
        '
        'Ueberschrift
        '
        Me.Ueberschrift.BackColor = System.Drawing.Color.Transparent
        Me.Ueberschrift.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Ueberschrift.ForeColor = System.Drawing.Color.White
        Me.Ueberschrift.Location = New System.Drawing.Point(50, 30)
        Me.Ueberschrift.Name = "Ueberschrift"
        Me.Ueberschrift.Size = New System.Drawing.Size(86, 20)
        Me.Ueberschrift.Text = "Queue"
        Me.Ueberschrift.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AgntStat
        '
        Me.AgntStat.BackColor = System.Drawing.Color.Transparent
        Me.AgntStat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AgntStat.ForeColor = System.Drawing.Color.White
        Me.AgntStat.Location = New System.Drawing.Point(50, 52)
        Me.AgntStat.Name = "AgntStat"
        Me.AgntStat.Size = New System.Drawing.Size(32, 18)
        Me.AgntStat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BusyKreis
        '
        Me.BusyKreis.BackColor = System.Drawing.Color.Transparent
        Me.BusyKreis.Image = My.Resources.Resources.waiting
        Me.BusyKreis.Location = New System.Drawing.Point(84, 52)
        Me.BusyKreis.Name = "BusyKreis"
        Me.BusyKreis.Size = New System.Drawing.Size(18, 18)
        Me.BusyKreis.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BusyKreis.TabStop = False
        Me.BusyKreis.Visible = False
        '
        'MissC
        '
        Me.MissC.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.MissC.BackgroundImage = My.Resources.Resources.hoerer_rot
        Me.MissC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.MissC.FlatAppearance.BorderSize = 0
        Me.MissC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MissC.Location = New System.Drawing.Point(106, 52)
        Me.MissC.Name = "MissC"
        Me.MissC.Size = New System.Drawing.Size(18, 18)
        Me.MissC.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MissC, "sign in/out")
        Me.MissC.UseVisualStyleBackColor = False
        '
        'SecWQChange (2. WQ an/ab)
        '
        Me.SecWQChange.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.SecWQChange.BackgroundImage = My.Resources.Resources.hoerer_grau
        Me.SecWQChange.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SecWQChange.FlatAppearance.BorderSize = 0
        Me.SecWQChange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SecWQChange.Location = New System.Drawing.Point(140, 30)
        Me.SecWQChange.Name = "SecWQChange"
        Me.SecWQChange.Size = New System.Drawing.Size(40, 40)
        Me.SecWQChange.TabStop = False
        Me.SecWQChange.UseVisualStyleBackColor = False
        Me.SecWQChange.Visible = False
        '
        'SWSource
        '
        Me.SWSource.BackColor = System.Drawing.Color.Transparent
        Me.SWSource.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SWSource.ForeColor = System.Drawing.Color.White
        Me.SWSource.Location = New System.Drawing.Point(184, 30)
        Me.SWSource.Name = "SWSource"
        Me.SWSource.Size = New System.Drawing.Size(82, 20)
        Me.SWSource.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AutoWQ2
        '
        Me.AutoWQ2.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.AutoWQ2.BackgroundImage = My.Resources.Resources.rufliste_inaktiv
        Me.AutoWQ2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.AutoWQ2.FlatAppearance.BorderSize = 0
        Me.AutoWQ2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoWQ2.Location = New System.Drawing.Point(184, 52)
        Me.AutoWQ2.Name = "AutoWQ2"
        Me.AutoWQ2.Size = New System.Drawing.Size(18, 18)
        Me.AutoWQ2.TabStop = False
        Me.AutoWQ2.UseVisualStyleBackColor = False
        '
        'SwqBusyKreis
        '
        Me.SwqBusyKreis.BackColor = System.Drawing.Color.Transparent
        Me.SwqBusyKreis.Image = My.Resources.Resources.waiting
        Me.SwqBusyKreis.Location = New System.Drawing.Point(206, 52)
        Me.SwqBusyKreis.Name = "SwqBusyKreis"
        Me.SwqBusyKreis.Size = New System.Drawing.Size(18, 18)
        Me.SwqBusyKreis.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SwqBusyKreis.TabStop = False
        Me.SwqBusyKreis.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label3.ForeColor = System.Drawing.Color.Silver
        Me.Label3.Location = New System.Drawing.Point(6, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 14)
        Me.Label3.Text = "act. control"
        Me.Label3.Visible = False
        '
        'AutoPto
        '
        Me.AutoPto.BackColor = System.Drawing.Color.Transparent
        Me.AutoPto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.AutoPto.ForeColor = System.Drawing.Color.Orange
        Me.AutoPto.Location = New System.Drawing.Point(120, 74)
        Me.AutoPto.Name = "AutoPto"
        Me.AutoPto.Size = New System.Drawing.Size(60, 14)
        Me.AutoPto.Text = "-"
        Me.AutoPto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AutoPto.Visible = False
        '
        'Lab2wq
        '
        Me.Lab2wq.BackColor = System.Drawing.Color.Transparent
        Me.Lab2wq.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Lab2wq.ForeColor = System.Drawing.Color.Silver
        Me.Lab2wq.Location = New System.Drawing.Point(186, 74)
        Me.Lab2wq.Name = "Lab2wq"
        Me.Lab2wq.Size = New System.Drawing.Size(56, 14)
        Me.Lab2wq.Text = "2nd WQ"
        Me.Lab2wq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MyPBXstart
        '
        Me.MyPBXstart.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.MyPBXstart.BackgroundImage = My.Resources.Resources.Lounch01
        Me.MyPBXstart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.MyPBXstart.FlatAppearance.BorderSize = 0
        Me.MyPBXstart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MyPBXstart.Location = New System.Drawing.Point(246, 72)
        Me.MyPBXstart.Name = "MyPBXstart"
        Me.MyPBXstart.Size = New System.Drawing.Size(20, 20)
        Me.MyPBXstart.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MyPBXstart, "Launch application")
        Me.MyPBXstart.UseVisualStyleBackColor = False
        Me.MyPBXstart.Visible = False
        '
        'Label17, LCW01, LCW02 (Rufe)
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(6, 90)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 18)
        Me.Label17.Text = "calls"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LCW01.BackColor = System.Drawing.Color.Transparent
        Me.LCW01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LCW01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LCW01.ForeColor = System.Drawing.Color.White
        Me.LCW01.Location = New System.Drawing.Point(120, 90)
        Me.LCW01.Name = "LCW01"
        Me.LCW01.Size = New System.Drawing.Size(60, 18)
        Me.LCW01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.LCW01, "calls in the queue")
        Me.LCW02.BackColor = System.Drawing.Color.Transparent
        Me.LCW02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LCW02.ForeColor = System.Drawing.Color.White
        Me.LCW02.Location = New System.Drawing.Point(186, 90)
        Me.LCW02.Name = "LCW02"
        Me.LCW02.Size = New System.Drawing.Size(56, 18)
        Me.LCW02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15, LARZ, SprZ (Wartezeit)
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(6, 110)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 18)
        Me.Label15.Text = "waiting time"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LARZ.BackColor = System.Drawing.Color.Transparent
        Me.LARZ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LARZ.ForeColor = System.Drawing.Color.White
        Me.LARZ.Location = New System.Drawing.Point(120, 110)
        Me.LARZ.Name = "LARZ"
        Me.LARZ.Size = New System.Drawing.Size(60, 18)
        Me.LARZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SprZ.BackColor = System.Drawing.Color.Transparent
        Me.SprZ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SprZ.ForeColor = System.Drawing.Color.White
        Me.SprZ.Location = New System.Drawing.Point(186, 110)
        Me.SprZ.Name = "SprZ"
        Me.SprZ.Size = New System.Drawing.Size(56, 18)
        Me.SprZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10, LAG02, GR02 (angemeldete Agenten)
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(6, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 18)
        Me.Label10.Text = "logged"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LAG02.BackColor = System.Drawing.Color.Transparent
        Me.LAG02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LAG02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LAG02.ForeColor = System.Drawing.Color.White
        Me.LAG02.Location = New System.Drawing.Point(120, 130)
        Me.LAG02.Name = "LAG02"
        Me.LAG02.Size = New System.Drawing.Size(60, 18)
        Me.LAG02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.LAG02, "agents in the group")
        Me.GR02.BackColor = System.Drawing.Color.Transparent
        Me.GR02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GR02.ForeColor = System.Drawing.Color.White
        Me.GR02.Location = New System.Drawing.Point(186, 130)
        Me.GR02.Name = "GR02"
        Me.GR02.Size = New System.Drawing.Size(56, 18)
        Me.GR02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label87, LAG03, GR03 (freie Agenten)
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(6, 150)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(112, 18)
        Me.Label87.Text = "idle"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LAG03.BackColor = System.Drawing.Color.Transparent
        Me.LAG03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LAG03.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LAG03.ForeColor = System.Drawing.Color.White
        Me.LAG03.Location = New System.Drawing.Point(120, 150)
        Me.LAG03.Name = "LAG03"
        Me.LAG03.Size = New System.Drawing.Size(60, 18)
        Me.LAG03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.LAG03, "free agents")
        Me.GR03.BackColor = System.Drawing.Color.Transparent
        Me.GR03.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GR03.ForeColor = System.Drawing.Color.White
        Me.GR03.Location = New System.Drawing.Point(186, 150)
        Me.GR03.Name = "GR03"
        Me.GR03.Size = New System.Drawing.Size(56, 18)
        Me.GR03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19, LCA01, AbList2, SWmissCalls (aufgegebene Rufe)
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(6, 170)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 18)
        Me.Label19.Text = "abandoned"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LCA01.BackColor = System.Drawing.Color.Transparent
        Me.LCA01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LCA01.ForeColor = System.Drawing.Color.White
        Me.LCA01.Location = New System.Drawing.Point(120, 170)
        Me.LCA01.Name = "LCA01"
        Me.LCA01.Size = New System.Drawing.Size(60, 18)
        Me.LCA01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AbList2.BackColor = System.Drawing.Color.Transparent
        Me.AbList2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AbList2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.AbList2.ForeColor = System.Drawing.Color.Orange
        Me.AbList2.Location = New System.Drawing.Point(186, 170)
        Me.AbList2.Name = "AbList2"
        Me.AbList2.Size = New System.Drawing.Size(56, 18)
        Me.AbList2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.AbList2, "calls in the list of abandoned calls")
        Me.SWmissCalls.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.SWmissCalls.BackgroundImage = My.Resources.Resources.verpasste_anrufe
        Me.SWmissCalls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SWmissCalls.FlatAppearance.BorderSize = 0
        Me.SWmissCalls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SWmissCalls.Location = New System.Drawing.Point(246, 169)
        Me.SWmissCalls.Name = "SWmissCalls"
        Me.SWmissCalls.Size = New System.Drawing.Size(20, 20)
        Me.SWmissCalls.TabStop = False
        Me.SWmissCalls.UseVisualStyleBackColor = False
        Me.SWmissCalls.Visible = False
        '
        'FerneRN, LTC01, CFCNT2, CFCNT, WarnNoAnsw (laufender Ruf)
        '
        Me.FerneRN.BackColor = System.Drawing.Color.Transparent
        Me.FerneRN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FerneRN.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.FerneRN.ForeColor = System.Drawing.Color.White
        Me.FerneRN.Location = New System.Drawing.Point(6, 194)
        Me.FerneRN.Name = "FerneRN"
        Me.FerneRN.Size = New System.Drawing.Size(180, 22)
        Me.FerneRN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FerneRN.Visible = False
        Me.LTC01.BackColor = System.Drawing.Color.Transparent
        Me.LTC01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LTC01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LTC01.ForeColor = System.Drawing.Color.White
        Me.LTC01.Location = New System.Drawing.Point(186, 196)
        Me.LTC01.Name = "LTC01"
        Me.LTC01.Size = New System.Drawing.Size(56, 18)
        Me.LTC01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CFCNT2.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.CFCNT2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CFCNT2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CFCNT2.ForeColor = System.Drawing.Color.White
        Me.CFCNT2.Location = New System.Drawing.Point(246, 194)
        Me.CFCNT2.Name = "CFCNT2"
        Me.CFCNT2.Size = New System.Drawing.Size(20, 20)
        Me.CFCNT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CFCNT2, "call back requests")
        Me.CFCNT2.Visible = False
        Me.CFCNT.Location = New System.Drawing.Point(246, 194)
        Me.CFCNT.Name = "CFCNT"
        Me.CFCNT.Size = New System.Drawing.Size(20, 20)
        Me.CFCNT.TabStop = False
        Me.CFCNT.Visible = False
        Me.WarnNoAnsw.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.WarnNoAnsw.BackgroundImage = My.Resources.Resources.Vorsicht02
        Me.WarnNoAnsw.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.WarnNoAnsw.FlatAppearance.BorderSize = 0
        Me.WarnNoAnsw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WarnNoAnsw.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.WarnNoAnsw.ForeColor = System.Drawing.Color.Orange
        Me.WarnNoAnsw.Location = New System.Drawing.Point(246, 216)
        Me.WarnNoAnsw.Name = "WarnNoAnsw"
        Me.WarnNoAnsw.Size = New System.Drawing.Size(20, 20)
        Me.WarnNoAnsw.TabStop = False
        Me.WarnNoAnsw.Text = "!"
        Me.WarnNoAnsw.UseVisualStyleBackColor = False
        Me.WarnNoAnsw.Visible = False
        '
        'WarpLabel, WrapupCNT, NachbeAUS (Nachbearbeitung), LabFromWQ, TC01M, TC01S
        '
        Me.WarpLabel.BackColor = System.Drawing.Color.Transparent
        Me.WarpLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WarpLabel.ForeColor = System.Drawing.Color.Orange
        Me.WarpLabel.Location = New System.Drawing.Point(6, 217)
        Me.WarpLabel.Name = "WarpLabel"
        Me.WarpLabel.Size = New System.Drawing.Size(70, 18)
        Me.WarpLabel.Text = "wrap-up"
        Me.WarpLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WarpLabel.Visible = False
        Me.WrapupCNT.BackColor = System.Drawing.Color.Transparent
        Me.WrapupCNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WrapupCNT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.WrapupCNT.ForeColor = System.Drawing.Color.Orange
        Me.WrapupCNT.Location = New System.Drawing.Point(78, 217)
        Me.WrapupCNT.Name = "WrapupCNT"
        Me.WrapupCNT.Size = New System.Drawing.Size(34, 18)
        Me.WrapupCNT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.WrapupCNT.Visible = False
        Me.NachbeAUS.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.NachbeAUS.BackgroundImage = My.Resources.Resources.ok
        Me.NachbeAUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NachbeAUS.FlatAppearance.BorderSize = 0
        Me.NachbeAUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NachbeAUS.Location = New System.Drawing.Point(116, 216)
        Me.NachbeAUS.Name = "NachbeAUS"
        Me.NachbeAUS.Size = New System.Drawing.Size(20, 20)
        Me.NachbeAUS.TabStop = False
        Me.NachbeAUS.UseVisualStyleBackColor = False
        Me.NachbeAUS.Visible = False
        Me.LabFromWQ.BackColor = System.Drawing.Color.Transparent
        Me.LabFromWQ.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.LabFromWQ.ForeColor = System.Drawing.Color.Silver
        Me.LabFromWQ.Location = New System.Drawing.Point(140, 219)
        Me.LabFromWQ.Name = "LabFromWQ"
        Me.LabFromWQ.Size = New System.Drawing.Size(102, 14)
        Me.LabFromWQ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TC01M.Location = New System.Drawing.Point(186, 216)
        Me.TC01M.Name = "TC01M"
        Me.TC01M.Size = New System.Drawing.Size(24, 20)
        Me.TC01M.TabStop = False
        Me.TC01M.Visible = False
        Me.TC01S.Location = New System.Drawing.Point(212, 216)
        Me.TC01S.Name = "TC01S"
        Me.TC01S.Size = New System.Drawing.Size(24, 20)
        Me.TC01S.TabStop = False
        Me.TC01S.Visible = False
        '
        'APpannel (Countdown bis zur geplanten Pause)
        '
        Me.APpannel.BackColor = System.Drawing.Color.Transparent
        Me.APpannel.Controls.Add(Me.Label1)
        Me.APpannel.Controls.Add(Me.APSh)
        Me.APpannel.Controls.Add(Me.TextBox6)
        Me.APpannel.Controls.Add(Me.APSm)
        Me.APpannel.Controls.Add(Me.TextBox7)
        Me.APpannel.Controls.Add(Me.APSs)
        Me.APpannel.Location = New System.Drawing.Point(4, 238)
        Me.APpannel.Name = "APpannel"
        Me.APpannel.Size = New System.Drawing.Size(124, 20)
        Me.APpannel.Visible = False
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(0, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 14)
        Me.Label1.Text = "pause in"
        Me.APSh.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.APSh.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.APSh.ForeColor = System.Drawing.Color.White
        Me.APSh.Location = New System.Drawing.Point(52, 3)
        Me.APSh.Name = "APSh"
        Me.APSh.ReadOnly = True
        Me.APSh.Size = New System.Drawing.Size(16, 13)
        Me.APSh.TabStop = False
        Me.APSh.Text = "00"
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(68, 3)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(6, 13)
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = ":"
        Me.APSm.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.APSm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.APSm.ForeColor = System.Drawing.Color.White
        Me.APSm.Location = New System.Drawing.Point(74, 3)
        Me.APSm.Name = "APSm"
        Me.APSm.ReadOnly = True
        Me.APSm.Size = New System.Drawing.Size(16, 13)
        Me.APSm.TabStop = False
        Me.APSm.Text = "00"
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(90, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(6, 13)
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = ":"
        Me.APSs.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.APSs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.APSs.ForeColor = System.Drawing.Color.White
        Me.APSs.Location = New System.Drawing.Point(96, 3)
        Me.APSs.Name = "APSs"
        Me.APSs.ReadOnly = True
        Me.APSs.Size = New System.Drawing.Size(16, 13)
        Me.APSs.TabStop = False
        Me.APSs.Text = "00"
        '
        'iQMMaster, ServerStat, PBXStatus (Verbindungsstatus)
        '
        Me.iQMMaster.BackColor = System.Drawing.Color.Red
        Me.iQMMaster.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.iQMMaster.ForeColor = System.Drawing.Color.White
        Me.iQMMaster.Location = New System.Drawing.Point(132, 240)
        Me.iQMMaster.Name = "iQMMaster"
        Me.iQMMaster.Size = New System.Drawing.Size(56, 16)
        Me.iQMMaster.Text = "Master"
        Me.iQMMaster.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.iQMMaster.Visible = False
        Me.ServerStat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ServerStat.ForeColor = System.Drawing.Color.White
        Me.ServerStat.Location = New System.Drawing.Point(192, 240)
        Me.ServerStat.Name = "ServerStat"
        Me.ServerStat.Size = New System.Drawing.Size(40, 16)
        Me.ServerStat.Text = "Server"
        Me.ServerStat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.ServerStat, "Server status")
        Me.ServerStat.Visible = False
        Me.PBXStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PBXStatus.ForeColor = System.Drawing.Color.White
        Me.PBXStatus.Location = New System.Drawing.Point(234, 240)
        Me.PBXStatus.Name = "PBXStatus"
        Me.PBXStatus.Size = New System.Drawing.Size(32, 16)
        Me.PBXStatus.Text = "PBX"
        Me.PBXStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.PBXStatus, "PBX status")
        Me.PBXStatus.Visible = False
        '
        'APP (Pausenanzeige unter 260, Countdown bis Pausenende)
        '
        Me.APP.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.APP.Controls.Add(Me.PauseLabel)
        Me.APP.Controls.Add(Me.APEh)
        Me.APP.Controls.Add(Me.TextBox1)
        Me.APP.Controls.Add(Me.APEm)
        Me.APP.Controls.Add(Me.Label2)
        Me.APP.Controls.Add(Me.APEs)
        Me.APP.Location = New System.Drawing.Point(0, 262)
        Me.APP.Name = "APP"
        Me.APP.Size = New System.Drawing.Size(270, 108)
        Me.APP.Visible = False
        Me.PauseLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.PauseLabel.ForeColor = System.Drawing.Color.Orange
        Me.PauseLabel.Location = New System.Drawing.Point(0, 12)
        Me.PauseLabel.Name = "PauseLabel"
        Me.PauseLabel.Size = New System.Drawing.Size(270, 30)
        Me.PauseLabel.Text = "Pause"
        Me.PauseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.APEh.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.APEh.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.APEh.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.APEh.ForeColor = System.Drawing.Color.White
        Me.APEh.Location = New System.Drawing.Point(90, 54)
        Me.APEh.Name = "APEh"
        Me.APEh.ReadOnly = True
        Me.APEh.Size = New System.Drawing.Size(26, 22)
        Me.APEh.TabStop = False
        Me.APEh.Text = "00"
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(118, 54)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(8, 22)
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = ":"
        Me.APEm.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.APEm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.APEm.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.APEm.ForeColor = System.Drawing.Color.White
        Me.APEm.Location = New System.Drawing.Point(128, 54)
        Me.APEm.Name = "APEm"
        Me.APEm.ReadOnly = True
        Me.APEm.Size = New System.Drawing.Size(26, 22)
        Me.APEm.TabStop = False
        Me.APEm.Text = "00"
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(154, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 24)
        Me.Label2.Text = ":"
        Me.APEs.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.APEs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.APEs.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.APEs.ForeColor = System.Drawing.Color.White
        Me.APEs.Location = New System.Drawing.Point(166, 54)
        Me.APEs.Name = "APEs"
        Me.APEs.ReadOnly = True
        Me.APEs.Size = New System.Drawing.Size(26, 22)
        Me.APEs.TabStop = False
        Me.APEs.Text = "00"
        '
        'Notizen (unter 260, sichtbar bei Hoehe 370)
        '
        Me.NoteBox.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.NoteBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NoteBox.ForeColor = System.Drawing.Color.White
        Me.NoteBox.Location = New System.Drawing.Point(6, 264)
        Me.NoteBox.Name = "NoteBox"
        Me.NoteBox.Size = New System.Drawing.Size(80, 78)
        Me.NoteBox.Sorted = True
        Me.NoteBox.TabIndex = 3
        Me.MyNoteNumber.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.MyNoteNumber.ForeColor = System.Drawing.Color.White
        Me.MyNoteNumber.Location = New System.Drawing.Point(90, 264)
        Me.MyNoteNumber.Name = "MyNoteNumber"
        Me.MyNoteNumber.Size = New System.Drawing.Size(104, 20)
        Me.MyNoteNumber.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.MyNoteNumber, "number (double click to call)")
        Me.NoteSave.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.NoteSave.BackgroundImage = My.Resources.Resources.ok
        Me.NoteSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NoteSave.FlatAppearance.BorderSize = 0
        Me.NoteSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NoteSave.Location = New System.Drawing.Point(198, 264)
        Me.NoteSave.Name = "NoteSave"
        Me.NoteSave.Size = New System.Drawing.Size(20, 20)
        Me.NoteSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.NoteSave, "save")
        Me.NoteSave.UseVisualStyleBackColor = False
        Me.NoteSave.Visible = False
        Me.Notedelete.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Notedelete.BackgroundImage = My.Resources.Resources.abbrechen
        Me.Notedelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Notedelete.FlatAppearance.BorderSize = 0
        Me.Notedelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Notedelete.Location = New System.Drawing.Point(222, 264)
        Me.Notedelete.Name = "Notedelete"
        Me.Notedelete.Size = New System.Drawing.Size(20, 20)
        Me.Notedelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Notedelete, "delete")
        Me.Notedelete.UseVisualStyleBackColor = False
        Me.Notedelete.Visible = False
        Me.Note2IVR.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Note2IVR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Note2IVR.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Note2IVR.ForeColor = System.Drawing.Color.White
        Me.Note2IVR.Location = New System.Drawing.Point(246, 264)
        Me.Note2IVR.Name = "Note2IVR"
        Me.Note2IVR.Size = New System.Drawing.Size(20, 20)
        Me.Note2IVR.Text = "IVR"
        Me.Note2IVR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Note2IVR, "to the call back list")
        Me.Note2IVR.Visible = False
        Me.NoteText.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.NoteText.ForeColor = System.Drawing.Color.White
        Me.NoteText.Location = New System.Drawing.Point(90, 288)
        Me.NoteText.Multiline = True
        Me.NoteText.Name = "NoteText"
        Me.NoteText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteText.Size = New System.Drawing.Size(176, 54)
        Me.NoteText.TabIndex = 2
        Me.Lab_CBR1.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Lab_CBR1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lab_CBR1.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Lab_CBR1.ForeColor = System.Drawing.Color.White
        Me.Lab_CBR1.Location = New System.Drawing.Point(90, 346)
        Me.Lab_CBR1.Name = "Lab_CBR1"
        Me.Lab_CBR1.Size = New System.Drawing.Size(42, 18)
        Me.Lab_CBR1.Text = "CBR1"
        Me.Lab_CBR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lab_CBR1.Visible = False
        Me.Lab_CBR2.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Lab_CBR2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lab_CBR2.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Lab_CBR2.ForeColor = System.Drawing.Color.White
        Me.Lab_CBR2.Location = New System.Drawing.Point(134, 346)
        Me.Lab_CBR2.Name = "Lab_CBR2"
        Me.Lab_CBR2.Size = New System.Drawing.Size(42, 18)
        Me.Lab_CBR2.Text = "CBR2"
        Me.Lab_CBR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lab_CBR2.Visible = False
        Me.Lab_CBR3.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Lab_CBR3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lab_CBR3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Lab_CBR3.ForeColor = System.Drawing.Color.White
        Me.Lab_CBR3.Location = New System.Drawing.Point(178, 346)
        Me.Lab_CBR3.Name = "Lab_CBR3"
        Me.Lab_CBR3.Size = New System.Drawing.Size(42, 18)
        Me.Lab_CBR3.Text = "CBR3"
        Me.Lab_CBR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lab_CBR3.Visible = False
        Me.Lab_CBR4.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Lab_CBR4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lab_CBR4.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Lab_CBR4.ForeColor = System.Drawing.Color.White
        Me.Lab_CBR4.Location = New System.Drawing.Point(222, 346)
        Me.Lab_CBR4.Name = "Lab_CBR4"
        Me.Lab_CBR4.Size = New System.Drawing.Size(42, 18)
        Me.Lab_CBR4.Text = "CBR4"
        Me.Lab_CBR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lab_CBR4.Visible = False
        Me.CBRLabel.BackColor = System.Drawing.Color.Transparent
        Me.CBRLabel.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.CBRLabel.ForeColor = System.Drawing.Color.Silver
        Me.CBRLabel.Location = New System.Drawing.Point(6, 348)
        Me.CBRLabel.Name = "CBRLabel"
        Me.CBRLabel.Size = New System.Drawing.Size(36, 16)
        Me.CBRLabel.Text = "CBR"
        Me.CBRLabel.Visible = False
        Me.CBinWork.BackColor = System.Drawing.Color.Transparent
        Me.CBinWork.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBinWork.ForeColor = System.Drawing.Color.White
        Me.CBinWork.Location = New System.Drawing.Point(44, 348)
        Me.CBinWork.Name = "CBinWork"
        Me.CBinWork.Size = New System.Drawing.Size(42, 16)
        Me.CBinWork.Visible = False
        '
        'Arbeitsbuffer, MArbeitsbuffer, VoiceQueue (Warteschlangen, unsichtbar; LCA01 zeigt Arbeitsbuffer im Debug)
        '
        Me.Arbeitsbuffer.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Arbeitsbuffer.HorizontalScrollbar = True
        Me.Arbeitsbuffer.Location = New System.Drawing.Point(4, 74)
        Me.Arbeitsbuffer.Name = "Arbeitsbuffer"
        Me.Arbeitsbuffer.Size = New System.Drawing.Size(262, 94)
        Me.Arbeitsbuffer.TabStop = False
        Me.Arbeitsbuffer.Visible = False
        Me.MArbeitsbuffer.Location = New System.Drawing.Point(4, 74)
        Me.MArbeitsbuffer.Name = "MArbeitsbuffer"
        Me.MArbeitsbuffer.Size = New System.Drawing.Size(262, 160)
        Me.MArbeitsbuffer.TabStop = False
        Me.MArbeitsbuffer.Visible = False
        Me.VoiceQueue.Location = New System.Drawing.Point(4, 74)
        Me.VoiceQueue.Name = "VoiceQueue"
        Me.VoiceQueue.Size = New System.Drawing.Size(262, 160)
        Me.VoiceQueue.TabStop = False
        Me.VoiceQueue.Visible = False
        '
        'TextBox4 (Fokusziel, unter der Kopfzeile), Myfocus
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(2, 2)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(1, 1)
        Me.TextBox4.TabIndex = 0
        Me.Myfocus.Location = New System.Drawing.Point(268, 258)
        Me.Myfocus.Name = "Myfocus"
        Me.Myfocus.Size = New System.Drawing.Size(1, 1)
        '
        'LD1-LD9 (Texte der Agentenliste, unsichtbar)
        '
        Me.LD1.Name = "LD1"
        Me.LD1.Tag = "busy"
        Me.LD1.Text = "ringing"
        Me.LD1.Visible = False
        Me.LD2.Name = "LD2"
        Me.LD2.Tag = "NO"
        Me.LD2.Text = "YES"
        Me.LD2.Visible = False
        Me.LD3.Name = "LD3"
        Me.LD3.Tag = "off"
        Me.LD3.Text = "IDLE"
        Me.LD3.Visible = False
        Me.LD4.Name = "LD4"
        Me.LD4.Tag = "transfer from"
        Me.LD4.Text = "logged"
        Me.LD4.Visible = False
        Me.LD5.Name = "LD5"
        Me.LD5.Tag = "Name"
        Me.LD5.Text = "Ext."
        Me.LD5.Visible = False
        Me.LD6.Name = "LD6"
        Me.LD6.Tag = "Presence"
        Me.LD6.Text = "status"
        Me.LD6.Visible = False
        Me.LD7.Name = "LD7"
        Me.LD7.Tag = "Called"
        Me.LD7.Text = "Caller"
        Me.LD7.Visible = False
        Me.LD8.Name = "LD8"
        Me.LD8.Tag = "Recalled"
        Me.LD8.Text = "agents"
        Me.LD8.Visible = False
        Me.LD9.Name = "LD9"
        Me.LD9.Text = "calls"
        Me.LD9.Visible = False
        Me.DummyOn.Name = "DummyOn"
        Me.DummyOn.Visible = False
        Me.DummyOff.Name = "DummyOff"
        Me.DummyOff.Visible = False
        Me.Label9.Name = "Label9"
        Me.Label9.Visible = False
        Me.emGR.Name = "emGR"
        Me.emGR.Visible = False
        Me.apGR.Name = "apGR"
        Me.apGR.Visible = False
        '
        'Form1
        '
        ' Ohne Skalierung, da der Code die Hoehe fest auf 260 bzw. 370 setzt
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(41, 41, 41)
        Me.BackgroundImage = My.Resources.Resources.mypbx_background
        Me.ClientSize = New System.Drawing.Size(270, 260)
        Me.Controls.Add(Me.Arbeitsbuffer)
        Me.Controls.Add(Me.MArbeitsbuffer)
        Me.Controls.Add(Me.VoiceQueue)
        Me.Controls.Add(Me.APP)
        Me.Controls.Add(Me.PLabel1)
        Me.Controls.Add(Me.PWTB)
        Me.Controls.Add(Me.MyHelp)
        Me.Controls.Add(Me.GoKonfig)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ExitBut)
        Me.Controls.Add(Me.InnoUeberschrift)
        Me.Controls.Add(Me.StatChange)
        Me.Controls.Add(Me.Ueberschrift)
        Me.Controls.Add(Me.AgntStat)
        Me.Controls.Add(Me.BusyKreis)
        Me.Controls.Add(Me.MissC)
        Me.Controls.Add(Me.SecWQChange)
        Me.Controls.Add(Me.SWSource)
        Me.Controls.Add(Me.AutoWQ2)
        Me.Controls.Add(Me.SwqBusyKreis)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AutoPto)
        Me.Controls.Add(Me.Lab2wq)
        Me.Controls.Add(Me.MyPBXstart)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.LCW01)
        Me.Controls.Add(Me.LCW02)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.LARZ)
        Me.Controls.Add(Me.SprZ)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LAG02)
        Me.Controls.Add(Me.GR02)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.LAG03)
        Me.Controls.Add(Me.GR03)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.LCA01)
        Me.Controls.Add(Me.AbList2)
        Me.Controls.Add(Me.SWmissCalls)
        Me.Controls.Add(Me.FerneRN)
        Me.Controls.Add(Me.LTC01)
        Me.Controls.Add(Me.CFCNT2)
        Me.Controls.Add(Me.CFCNT)
        Me.Controls.Add(Me.WarnNoAnsw)
        Me.Controls.Add(Me.WarpLabel)
        Me.Controls.Add(Me.WrapupCNT)
        Me.Controls.Add(Me.NachbeAUS)
        Me.Controls.Add(Me.LabFromWQ)
        Me.Controls.Add(Me.TC01M)
        Me.Controls.Add(Me.TC01S)
        Me.Controls.Add(Me.APpannel)
        Me.Controls.Add(Me.iQMMaster)
        Me.Controls.Add(Me.ServerStat)
        Me.Controls.Add(Me.PBXStatus)
        Me.Controls.Add(Me.NoteBox)
        Me.Controls.Add(Me.MyNoteNumber)
        Me.Controls.Add(Me.NoteSave)
        Me.Controls.Add(Me.Notedelete)
        Me.Controls.Add(Me.Note2IVR)
        Me.Controls.Add(Me.NoteText)
        Me.Controls.Add(Me.Lab_CBR1)
        Me.Controls.Add(Me.Lab_CBR2)
        Me.Controls.Add(Me.Lab_CBR3)
        Me.Controls.Add(Me.Lab_CBR4)
        Me.Controls.Add(Me.CBRLabel)
        Me.Controls.Add(Me.CBinWork)
        Me.Controls.Add(Me.Myfocus)
        Me.Controls.Add(Me.LD1)
        Me.Controls.Add(Me.LD2)
        Me.Controls.Add(Me.LD3)
        Me.Controls.Add(Me.LD4)
        Me.Controls.Add(Me.LD5)
        Me.Controls.Add(Me.LD6)
        Me.Controls.Add(Me.LD7)
        Me.Controls.Add(Me.LD8)
        Me.Controls.Add(Me.LD9)
        Me.Controls.Add(Me.DummyOn)
        Me.Controls.Add(Me.DummyOff)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.emGR)
        Me.Controls.Add(Me.apGR)
        Me.Controls.Add(Me.TextBox4)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = My.Resources.Resources.Agent_10
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Queue Monitor Client"
        Me.ConMS1.ResumeLayout(False)
        Me.ConHelp.ResumeLayout(False)
        Me.APpannel.ResumeLayout(False)
        Me.APpannel.PerformLayout()
        Me.APP.ResumeLayout(False)
        Me.APP.PerformLayout()
        CType(Me.BusyKreis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SwqBusyKreis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
