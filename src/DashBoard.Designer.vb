Partial Class DashBoard
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DAGPBl = New System.Windows.Forms.ProgressBar()
        Me.DAGPBp = New System.Windows.Forms.ProgressBar()
        Me.DAGLr = New System.Windows.Forms.Label()
        Me.DAGmax = New System.Windows.Forms.Label()
        Me.DAGca = New System.Windows.Forms.TextBox()
        Me.DAGPBr = New System.Windows.Forms.ProgressBar()
        Me.DAGLl = New System.Windows.Forms.Label()
        Me.DAGLp = New System.Windows.Forms.Label()
        Me.DAGuc = New System.Windows.Forms.Label()
        Me.DAG = New System.Windows.Forms.GroupBox()
        Me.DAGPloi = New System.Windows.Forms.ProgressBar()
        Me.LabLogged = New System.Windows.Forms.Label()
        Me.AgLog = New System.Windows.Forms.TextBox()
        Me.DAGp = New System.Windows.Forms.TextBox()
        Me.DAGl = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DBtimeM = New System.Windows.Forms.TextBox()
        Me.DBtimeH = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.AHxxxx = New System.Windows.Forms.TextBox()
        Me.AH07yyyy = New System.Windows.Forms.TextBox()
        Me.tct = New System.Windows.Forms.Label()
        Me.tca = New System.Windows.Forms.Label()
        Me.ExitBut = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.IVRCNT = New System.Windows.Forms.TextBox()
        Me.AH01 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.AH01PA = New System.Windows.Forms.TextBox()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.AH01PC = New System.Windows.Forms.TextBox()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.AH01AC = New System.Windows.Forms.TextBox()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.AH01AAS = New System.Windows.Forms.TextBox()
        Me.AH01AAM = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.AH01TA = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.AH01TC = New System.Windows.Forms.TextBox()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.AH01TWD = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.AH01TWM = New System.Windows.Forms.TextBox()
        Me.AH01TWH = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.AH01TWS = New System.Windows.Forms.TextBox()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.AH01AA = New System.Windows.Forms.TextBox()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.AH01AWS = New System.Windows.Forms.TextBox()
        Me.AH01AWM = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.AH01PWS = New System.Windows.Forms.TextBox()
        Me.AH01PWM = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.AH07 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.AH07PA = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.AH07PC = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.AH07AC = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.AH07AAS = New System.Windows.Forms.TextBox()
        Me.AH07AAM = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.AH07TA = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.AH07TC = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.AH07TWD = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.AH07TWM = New System.Windows.Forms.TextBox()
        Me.AH07TWH = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.AH07TWS = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.AH07AA = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.AH07AWS = New System.Windows.Forms.TextBox()
        Me.AH07AWM = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.AH07PWS = New System.Windows.Forms.TextBox()
        Me.AH07PWM = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.AH08 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.AH08PA = New System.Windows.Forms.TextBox()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.AH08PC = New System.Windows.Forms.TextBox()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.AH08AC = New System.Windows.Forms.TextBox()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.AH08AAS = New System.Windows.Forms.TextBox()
        Me.AH08AAM = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.AH08TA = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.AH08TC = New System.Windows.Forms.TextBox()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.AH08TWD = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.AH08TWM = New System.Windows.Forms.TextBox()
        Me.AH08TWH = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.AH08TWS = New System.Windows.Forms.TextBox()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.AH08AA = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.AH08AWS = New System.Windows.Forms.TextBox()
        Me.AH08AWM = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.AH08PWS = New System.Windows.Forms.TextBox()
        Me.AH08PWM = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.AH02 = New System.Windows.Forms.GroupBox()
        Me.Server_ResetButt2 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.AH02PA = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.AH02PC = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.AH02AC = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.AH02AAS = New System.Windows.Forms.TextBox()
        Me.AH02AAM = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.AH02TA = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.AH02TC = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.AH02TWD = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.AH02TWM = New System.Windows.Forms.TextBox()
        Me.AH02TWH = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.AH02TWS = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.AH02AA = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.AH02AWS = New System.Windows.Forms.TextBox()
        Me.AH02AWM = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.AH02PWS = New System.Windows.Forms.TextBox()
        Me.AH02PWM = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.AH03PWM = New System.Windows.Forms.TextBox()
        Me.AH03PWS = New System.Windows.Forms.TextBox()
        Me.AH03AWM = New System.Windows.Forms.TextBox()
        Me.AH03AWS = New System.Windows.Forms.TextBox()
        Me.AH03AA = New System.Windows.Forms.TextBox()
        Me.AH03TWS = New System.Windows.Forms.TextBox()
        Me.AH03TWH = New System.Windows.Forms.TextBox()
        Me.AH03TWM = New System.Windows.Forms.TextBox()
        Me.AH03TWD = New System.Windows.Forms.TextBox()
        Me.AH03TC = New System.Windows.Forms.TextBox()
        Me.AH03TA = New System.Windows.Forms.TextBox()
        Me.AH03AAM = New System.Windows.Forms.TextBox()
        Me.AH03AAS = New System.Windows.Forms.TextBox()
        Me.AH03AC = New System.Windows.Forms.TextBox()
        Me.AH03PC = New System.Windows.Forms.TextBox()
        Me.AH03PA = New System.Windows.Forms.TextBox()
        Me.AH04PWM = New System.Windows.Forms.TextBox()
        Me.AH04PWS = New System.Windows.Forms.TextBox()
        Me.AH04AWM = New System.Windows.Forms.TextBox()
        Me.AH04AWS = New System.Windows.Forms.TextBox()
        Me.AH04AA = New System.Windows.Forms.TextBox()
        Me.AH04TWS = New System.Windows.Forms.TextBox()
        Me.AH04TWH = New System.Windows.Forms.TextBox()
        Me.AH04TWM = New System.Windows.Forms.TextBox()
        Me.AH04TWD = New System.Windows.Forms.TextBox()
        Me.AH04TC = New System.Windows.Forms.TextBox()
        Me.AH04TA = New System.Windows.Forms.TextBox()
        Me.AH04AAM = New System.Windows.Forms.TextBox()
        Me.AH04AAS = New System.Windows.Forms.TextBox()
        Me.AH04AC = New System.Windows.Forms.TextBox()
        Me.AH04PC = New System.Windows.Forms.TextBox()
        Me.AH05PWM = New System.Windows.Forms.TextBox()
        Me.AH05PWS = New System.Windows.Forms.TextBox()
        Me.AH05AWM = New System.Windows.Forms.TextBox()
        Me.AH05AWS = New System.Windows.Forms.TextBox()
        Me.AH05AA = New System.Windows.Forms.TextBox()
        Me.AH05TWS = New System.Windows.Forms.TextBox()
        Me.AH05TWH = New System.Windows.Forms.TextBox()
        Me.AH05TWM = New System.Windows.Forms.TextBox()
        Me.AH05TWD = New System.Windows.Forms.TextBox()
        Me.AH05TC = New System.Windows.Forms.TextBox()
        Me.AH05TA = New System.Windows.Forms.TextBox()
        Me.AH05AAM = New System.Windows.Forms.TextBox()
        Me.AH05AAS = New System.Windows.Forms.TextBox()
        Me.AH05AC = New System.Windows.Forms.TextBox()
        Me.AH05PC = New System.Windows.Forms.TextBox()
        Me.AH05PA = New System.Windows.Forms.TextBox()
        Me.AH06PWM = New System.Windows.Forms.TextBox()
        Me.AH06PWS = New System.Windows.Forms.TextBox()
        Me.AH06AWM = New System.Windows.Forms.TextBox()
        Me.AH06AWS = New System.Windows.Forms.TextBox()
        Me.AH06AA = New System.Windows.Forms.TextBox()
        Me.AH06TWS = New System.Windows.Forms.TextBox()
        Me.AH06TWH = New System.Windows.Forms.TextBox()
        Me.AH06TWM = New System.Windows.Forms.TextBox()
        Me.AH06TWD = New System.Windows.Forms.TextBox()
        Me.AH06TC = New System.Windows.Forms.TextBox()
        Me.AH06TA = New System.Windows.Forms.TextBox()
        Me.AH06AAM = New System.Windows.Forms.TextBox()
        Me.AH06AAS = New System.Windows.Forms.TextBox()
        Me.AH06AC = New System.Windows.Forms.TextBox()
        Me.AH06PC = New System.Windows.Forms.TextBox()
        Me.AH06PA = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Server1 = New System.Windows.Forms.TabPage()
        Me.OutGR = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.CMDbox = New System.Windows.Forms.GroupBox()
        Me.DumTHD = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.DumpCBR = New System.Windows.Forms.Button()
        Me.LstHour = New System.Windows.Forms.Button()
        Me.LabelMail = New System.Windows.Forms.Label()
        Me.LabelExAgent = New System.Windows.Forms.Label()
        Me.DumpWQ = New System.Windows.Forms.Button()
        Me.DumpStat = New System.Windows.Forms.Button()
        Me.Demomode = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Mainlog = New System.Windows.Forms.ListBox()
        Me.StatusBox = New System.Windows.Forms.GroupBox()
        Me.Achtung = New System.Windows.Forms.Button()
        Me.RepFehler = New System.Windows.Forms.Label()
        Me.StandbyActive = New System.Windows.Forms.PictureBox()
        Me.StandbyLabel = New System.Windows.Forms.Label()
        Me.TCPerror = New System.Windows.Forms.Label()
        Me.TCPid = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.UPTd = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.UPTh = New System.Windows.Forms.TextBox()
        Me.UPTm = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.UPTs = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Startup = New System.Windows.Forms.Label()
        Me.QMexit = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.WrapBox = New System.Windows.Forms.GroupBox()
        Me.LWP01set = New System.Windows.Forms.Label()
        Me.WP01BUGWR = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.WP01INWRU = New System.Windows.Forms.Button()
        Me.WP01set = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.ThBox = New System.Windows.Forms.GroupBox()
        Me.THCAC2 = New System.Windows.Forms.Label()
        Me.THAAC2 = New System.Windows.Forms.Label()
        Me.THWAC2 = New System.Windows.Forms.Label()
        Me.LTHAWSet = New System.Windows.Forms.Label()
        Me.LTHAASet = New System.Windows.Forms.Label()
        Me.LTHCASet = New System.Windows.Forms.Label()
        Me.LTHWCSet = New System.Windows.Forms.Label()
        Me.LTHWAset = New System.Windows.Forms.Label()
        Me.LTHWWSet = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.THAarm = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.THWarm = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.THCarm = New System.Windows.Forms.Button()
        Me.THWAset = New System.Windows.Forms.TextBox()
        Me.THAWSet = New System.Windows.Forms.TextBox()
        Me.THWCSet = New System.Windows.Forms.TextBox()
        Me.THAASet = New System.Windows.Forms.TextBox()
        Me.THWWSet = New System.Windows.Forms.TextBox()
        Me.THCASet = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.THClast = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.THWlast = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.THAlast = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DCA = New System.Windows.Forms.GroupBox()
        Me.CW02 = New System.Windows.Forms.TextBox()
        Me.Lab2WQ = New System.Windows.Forms.Label()
        Me.DCAca = New System.Windows.Forms.TextBox()
        Me.DCAPB = New System.Windows.Forms.ProgressBar()
        Me.DCAab = New System.Windows.Forms.Label()
        Me.DCAmax = New System.Windows.Forms.Label()
        Me.DCAthov = New System.Windows.Forms.Label()
        Me.DCALc = New System.Windows.Forms.Label()
        Me.DWT = New System.Windows.Forms.GroupBox()
        Me.DWTed = New System.Windows.Forms.TextBox()
        Me.DWTca = New System.Windows.Forms.TextBox()
        Me.DWTLed = New System.Windows.Forms.Label()
        Me.DWTPB = New System.Windows.Forms.ProgressBar()
        Me.DWTthov = New System.Windows.Forms.Label()
        Me.DWTLt = New System.Windows.Forms.Label()
        Me.DWTmax = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.AH06 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.Pannelxx1 = New System.Windows.Forms.Panel()
        Me.Panel96 = New System.Windows.Forms.Panel()
        Me.Panel91 = New System.Windows.Forms.Panel()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel87 = New System.Windows.Forms.Panel()
        Me.Panel88 = New System.Windows.Forms.Panel()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.Panel89 = New System.Windows.Forms.Panel()
        Me.Panel90 = New System.Windows.Forms.Panel()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.Panel92 = New System.Windows.Forms.Panel()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.AH05 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel109 = New System.Windows.Forms.Panel()
        Me.Panel110 = New System.Windows.Forms.Panel()
        Me.Panel111 = New System.Windows.Forms.Panel()
        Me.Panel112 = New System.Windows.Forms.Panel()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.Panel113 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel114 = New System.Windows.Forms.Panel()
        Me.Panel115 = New System.Windows.Forms.Panel()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.Panel116 = New System.Windows.Forms.Panel()
        Me.Panel117 = New System.Windows.Forms.Panel()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.Panel118 = New System.Windows.Forms.Panel()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.AH04 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel82 = New System.Windows.Forms.Panel()
        Me.AH04PA = New System.Windows.Forms.TextBox()
        Me.Panel83 = New System.Windows.Forms.Panel()
        Me.Panel101 = New System.Windows.Forms.Panel()
        Me.Panel102 = New System.Windows.Forms.Panel()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Panel103 = New System.Windows.Forms.Panel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Panel104 = New System.Windows.Forms.Panel()
        Me.Panel105 = New System.Windows.Forms.Panel()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Panel106 = New System.Windows.Forms.Panel()
        Me.Panel107 = New System.Windows.Forms.Panel()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Panel108 = New System.Windows.Forms.Panel()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.AH03 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.Panel77 = New System.Windows.Forms.Panel()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.Panel80 = New System.Windows.Forms.Panel()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.Panel86 = New System.Windows.Forms.Panel()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.Panel93 = New System.Windows.Forms.Panel()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.LabelCBR = New System.Windows.Forms.Label()
        Me.PWTB = New System.Windows.Forms.TextBox()
        Me.GoKonfig = New System.Windows.Forms.Button()
        Me.Statistics = New System.Windows.Forms.Button()
        Me.Job4 = New System.Windows.Forms.Button()
        Me.Job3 = New System.Windows.Forms.Button()
        Me.Job5 = New System.Windows.Forms.Button()
        Me.Job2 = New System.Windows.Forms.Button()
        Me.Job1 = New System.Windows.Forms.Button()
        Me.Job0 = New System.Windows.Forms.Button()
        Me.Stun24 = New System.Windows.Forms.Button()
        Me.LoadHeute = New System.Windows.Forms.Button()
        Me.LoadDay = New System.Windows.Forms.Button()
        Me.PBCalls = New System.Windows.Forms.PictureBox()
        Me.Job6 = New System.Windows.Forms.Button()
        Me.Job7 = New System.Windows.Forms.Button()
        Me.Job8 = New System.Windows.Forms.Button()
        Me.ButWeek = New System.Windows.Forms.Button()
        Me.StatHelp = New System.Windows.Forms.Button()
        Me.ButMonth = New System.Windows.Forms.Button()
        Me.Lab_W = New System.Windows.Forms.Label()
        Me.Lab_C = New System.Windows.Forms.Label()
        Me.Lab_A = New System.Windows.Forms.Label()
        Me.Lab_T = New System.Windows.Forms.Label()
        Me.Lab_V = New System.Windows.Forms.Label()
        Me.Lab_P = New System.Windows.Forms.Label()
        Me.InnoUeberschrift = New System.Windows.Forms.Label()
        Me.PLabel1 = New System.Windows.Forms.Label()
        Me.Stat = New System.Windows.Forms.GroupBox()
        Me.SeMi = New System.Windows.Forms.Button()
        Me.BisH = New System.Windows.Forms.TextBox()
        Me.NOwe = New System.Windows.Forms.CheckBox()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Von = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.myMail = New System.Windows.Forms.Button()
        Me.SP1Monat = New System.Windows.Forms.Label()
        Me.ProgBar = New System.Windows.Forms.ProgressBar()
        Me.CBval2 = New System.Windows.Forms.ComboBox()
        Me.CBval1 = New System.Windows.Forms.ComboBox()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.OUTmessage = New System.Windows.Forms.Label()
        Me.Labx = New System.Windows.Forms.Label()
        Me.PBx = New System.Windows.Forms.PictureBox()
        Me.xDurchschn = New System.Windows.Forms.Label()
        Me.MyStatus = New System.Windows.Forms.PictureBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.L152 = New System.Windows.Forms.Label()
        Me.L153 = New System.Windows.Forms.Label()
        Me.L151 = New System.Windows.Forms.Label()
        Me.Header = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Tab2Beschr = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.StundenP = New System.Windows.Forms.Label()
        Me.PB2Summ = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GespAN = New System.Windows.Forms.Label()
        Me.GespVE = New System.Windows.Forms.Label()
        Me.GespDS = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PB2unit = New System.Windows.Forms.Label()
        Me.PB2_Peak = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.SP1Wochentag = New System.Windows.Forms.Label()
        Me.ZurD = New System.Windows.Forms.Button()
        Me.VorT = New System.Windows.Forms.Button()
        Me.PB1geP = New System.Windows.Forms.Label()
        Me.PB1miP = New System.Windows.Forms.Label()
        Me.PB1beP = New System.Windows.Forms.Label()
        Me.PB1missed = New System.Windows.Forms.Label()
        Me.PB1beantw = New System.Windows.Forms.Label()
        Me.PB1Gesp = New System.Windows.Forms.Label()
        Me.Fjahr = New System.Windows.Forms.TextBox()
        Me.Fmonat = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.HeuteDatum = New System.Windows.Forms.Label()
        Me.StatDatum = New System.Windows.Forms.Label()
        Me.PB1_Peak = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PB1_Label = New System.Windows.Forms.Label()
        Me.Ftag = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Suppi = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Pstat5 = New System.Windows.Forms.Label()
        Me.SuL5ad = New System.Windows.Forms.Label()
        Me.Nst5 = New System.Windows.Forms.Label()
        Me.SuL5pg = New System.Windows.Forms.Label()
        Me.SuL5tcm = New System.Windows.Forms.Label()
        Me.SuL5pm = New System.Windows.Forms.Label()
        Me.SuP5bar = New System.Windows.Forms.ProgressBar()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.SuL5cm = New System.Windows.Forms.Label()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.SuV5ag = New System.Windows.Forms.ListView()
        Me.SuL5lab = New System.Windows.Forms.Label()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.SuL5at = New System.Windows.Forms.Label()
        Me.SuL5ct = New System.Windows.Forms.Label()
        Me.SuL5cg = New System.Windows.Forms.Label()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.SuL5peak = New System.Windows.Forms.Label()
        Me.SuL5cw = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Pstat4 = New System.Windows.Forms.Label()
        Me.SuL4ad = New System.Windows.Forms.Label()
        Me.Nst4 = New System.Windows.Forms.Label()
        Me.SuL4pg = New System.Windows.Forms.Label()
        Me.SuL4tcm = New System.Windows.Forms.Label()
        Me.SuL4pm = New System.Windows.Forms.Label()
        Me.SuP4bar = New System.Windows.Forms.ProgressBar()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.SuL4cm = New System.Windows.Forms.Label()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.SuV4ag = New System.Windows.Forms.ListView()
        Me.SuL4lab = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.SuL4at = New System.Windows.Forms.Label()
        Me.SuL4ct = New System.Windows.Forms.Label()
        Me.SuL4cg = New System.Windows.Forms.Label()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.SuL4peak = New System.Windows.Forms.Label()
        Me.SuL4cw = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Pstat3 = New System.Windows.Forms.Label()
        Me.SuL3ad = New System.Windows.Forms.Label()
        Me.Nst3 = New System.Windows.Forms.Label()
        Me.SuL3pg = New System.Windows.Forms.Label()
        Me.SuL3tcm = New System.Windows.Forms.Label()
        Me.SuL3pm = New System.Windows.Forms.Label()
        Me.SuP3bar = New System.Windows.Forms.ProgressBar()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.SuL3cm = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.SuV3ag = New System.Windows.Forms.ListView()
        Me.SuL3lab = New System.Windows.Forms.Label()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.SuL3at = New System.Windows.Forms.Label()
        Me.SuL3ct = New System.Windows.Forms.Label()
        Me.SuL3cg = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.SuL3peak = New System.Windows.Forms.Label()
        Me.SuL3cw = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Pstat2 = New System.Windows.Forms.Label()
        Me.SuL2ad = New System.Windows.Forms.Label()
        Me.Nst2 = New System.Windows.Forms.Label()
        Me.SuL2pg = New System.Windows.Forms.Label()
        Me.SuL2tcm = New System.Windows.Forms.Label()
        Me.SuL2pm = New System.Windows.Forms.Label()
        Me.SuP2bar = New System.Windows.Forms.ProgressBar()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.SuL2cm = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.SuV2ag = New System.Windows.Forms.ListView()
        Me.SuL2lab = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.SuL2at = New System.Windows.Forms.Label()
        Me.SuL2ct = New System.Windows.Forms.Label()
        Me.SuL2cg = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.SuL2peak = New System.Windows.Forms.Label()
        Me.SuL2cw = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Pstat1 = New System.Windows.Forms.Label()
        Me.SuL1ad = New System.Windows.Forms.Label()
        Me.Nst1 = New System.Windows.Forms.Label()
        Me.SuL1pg = New System.Windows.Forms.Label()
        Me.SuL1tcm = New System.Windows.Forms.Label()
        Me.SuL1pm = New System.Windows.Forms.Label()
        Me.SuP1bar = New System.Windows.Forms.ProgressBar()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.SuL1cm = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.SuV1ag = New System.Windows.Forms.ListView()
        Me.SuL1lab = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.SuL1at = New System.Windows.Forms.Label()
        Me.SuL1ct = New System.Windows.Forms.Label()
        Me.SuL1cg = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.SuL1peak = New System.Windows.Forms.Label()
        Me.SuL1cw = New System.Windows.Forms.Label()
        Me.PBtime = New System.Windows.Forms.PictureBox()
        Me.PBtot = New System.Windows.Forms.PictureBox()
        Me.PBmis = New System.Windows.Forms.PictureBox()
        Me.PBpeak = New System.Windows.Forms.PictureBox()
        Me.PBagt = New System.Windows.Forms.PictureBox()
        Me.PBans = New System.Windows.Forms.PictureBox()
        Me.SuL0GB = New System.Windows.Forms.GroupBox()
        Me.Pstat0 = New System.Windows.Forms.Label()
        Me.SuL0ad = New System.Windows.Forms.Label()
        Me.Nst0 = New System.Windows.Forms.Label()
        Me.SuL0pg = New System.Windows.Forms.Label()
        Me.SuL0tcm = New System.Windows.Forms.Label()
        Me.SuL0pm = New System.Windows.Forms.Label()
        Me.SuP0bar = New System.Windows.Forms.ProgressBar()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.SuL0cm = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.SuV0ag = New System.Windows.Forms.ListView()
        Me.SuL0lab = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.SuL0at = New System.Windows.Forms.Label()
        Me.SuL0ct = New System.Windows.Forms.Label()
        Me.SuL0cg = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.SuL0peak = New System.Windows.Forms.Label()
        Me.SuL0cw = New System.Windows.Forms.Label()
        Me.Jobtimer = New System.Windows.Forms.Timer(Me.components)
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DAG.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.AH01.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.AH07.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.AH08.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.AH02.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Server1.SuspendLayout()
        Me.OutGR.SuspendLayout()
        Me.CMDbox.SuspendLayout()
        Me.StatusBox.SuspendLayout()
        CType(Me.StandbyActive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        Me.WrapBox.SuspendLayout()
        Me.ThBox.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.DCA.SuspendLayout()
        Me.DWT.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.AH06.SuspendLayout()
        Me.Panel84.SuspendLayout()
        Me.Pannelxx1.SuspendLayout()
        Me.Panel96.SuspendLayout()
        Me.Panel91.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.Panel87.SuspendLayout()
        Me.Panel88.SuspendLayout()
        Me.Panel89.SuspendLayout()
        Me.Panel90.SuspendLayout()
        Me.Panel92.SuspendLayout()
        Me.AH05.SuspendLayout()
        Me.Panel109.SuspendLayout()
        Me.Panel110.SuspendLayout()
        Me.Panel111.SuspendLayout()
        Me.Panel112.SuspendLayout()
        Me.Panel113.SuspendLayout()
        Me.Panel114.SuspendLayout()
        Me.Panel115.SuspendLayout()
        Me.Panel116.SuspendLayout()
        Me.Panel117.SuspendLayout()
        Me.Panel118.SuspendLayout()
        Me.AH04.SuspendLayout()
        Me.Panel82.SuspendLayout()
        Me.Panel83.SuspendLayout()
        Me.Panel101.SuspendLayout()
        Me.Panel102.SuspendLayout()
        Me.Panel103.SuspendLayout()
        Me.Panel104.SuspendLayout()
        Me.Panel105.SuspendLayout()
        Me.Panel106.SuspendLayout()
        Me.Panel107.SuspendLayout()
        Me.Panel108.SuspendLayout()
        Me.AH03.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.Panel80.SuspendLayout()
        Me.Panel81.SuspendLayout()
        Me.Panel86.SuspendLayout()
        Me.Panel93.SuspendLayout()
        CType(Me.PBCalls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stat.SuspendLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Suppi.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBtime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBtot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBmis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBpeak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBagt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuL0GB.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DAGPBl
        '
        Me.DAGPBl.BackColor = System.Drawing.Color.White
        Me.DAGPBl.ForeColor = System.Drawing.Color.Navy
        Me.DAGPBl.Location = New System.Drawing.Point(107, 93)
        Me.DAGPBl.Maximum = 60
        Me.DAGPBl.Name = "DAGPBl"
        Me.DAGPBl.Size = New System.Drawing.Size(671, 23)
        Me.DAGPBl.Step = 1
        Me.DAGPBl.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.DAGPBl.TabIndex = 157
        '
        'DAGPBp
        '
        Me.DAGPBp.BackColor = System.Drawing.Color.White
        Me.DAGPBp.ForeColor = System.Drawing.Color.Navy
        Me.DAGPBp.Location = New System.Drawing.Point(107, 122)
        Me.DAGPBp.Maximum = 60
        Me.DAGPBp.Name = "DAGPBp"
        Me.DAGPBp.Size = New System.Drawing.Size(671, 22)
        Me.DAGPBp.Step = 1
        Me.DAGPBp.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.DAGPBp.TabIndex = 158
        '
        'DAGLr
        '
        Me.DAGLr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DAGLr.Location = New System.Drawing.Point(40, 40)
        Me.DAGLr.Name = "DAGLr"
        Me.DAGLr.Size = New System.Drawing.Size(70, 16)
        Me.DAGLr.TabIndex = 165
        Me.DAGLr.Text = "ready"
        Me.DAGLr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DAGmax
        '
        Me.DAGmax.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAGmax.Location = New System.Drawing.Point(717, 11)
        Me.DAGmax.Name = "DAGmax"
        Me.DAGmax.Size = New System.Drawing.Size(47, 24)
        Me.DAGmax.TabIndex = 166
        Me.DAGmax.Text = "0"
        Me.DAGmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DAGca
        '
        Me.DAGca.BackColor = System.Drawing.Color.White
        Me.DAGca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DAGca.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DAGca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DAGca.Location = New System.Drawing.Point(10, 35)
        Me.DAGca.Name = "DAGca"
        Me.DAGca.ReadOnly = True
        Me.DAGca.Size = New System.Drawing.Size(26, 26)
        Me.DAGca.TabIndex = 14
        Me.DAGca.TabStop = False
        Me.DAGca.Text = "0"
        Me.DAGca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DAGPBr
        '
        Me.DAGPBr.BackColor = System.Drawing.Color.White
        Me.DAGPBr.ForeColor = System.Drawing.Color.ForestGreen
        Me.DAGPBr.Location = New System.Drawing.Point(107, 35)
        Me.DAGPBr.Maximum = 10
        Me.DAGPBr.Name = "DAGPBr"
        Me.DAGPBr.Size = New System.Drawing.Size(671, 23)
        Me.DAGPBr.Step = 1
        Me.DAGPBr.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.DAGPBr.TabIndex = 170
        '
        'DAGLl
        '
        Me.DAGLl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DAGLl.Location = New System.Drawing.Point(40, 98)
        Me.DAGLl.Name = "DAGLl"
        Me.DAGLl.Size = New System.Drawing.Size(89, 16)
        Me.DAGLl.TabIndex = 171
        Me.DAGLl.Text = "logout"
        Me.DAGLl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DAGLp
        '
        Me.DAGLp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DAGLp.Location = New System.Drawing.Point(40, 127)
        Me.DAGLp.Name = "DAGLp"
        Me.DAGLp.Size = New System.Drawing.Size(105, 16)
        Me.DAGLp.TabIndex = 172
        Me.DAGLp.Text = "wrap-up"
        Me.DAGLp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DAGuc
        '
        Me.DAGuc.AutoSize = True
        Me.DAGuc.BackColor = System.Drawing.SystemColors.Control
        Me.DAGuc.ForeColor = System.Drawing.Color.Red
        Me.DAGuc.Location = New System.Drawing.Point(104, 16)
        Me.DAGuc.Name = "DAGuc"
        Me.DAGuc.Size = New System.Drawing.Size(241, 16)
        Me.DAGuc.TabIndex = 183
        Me.DAGuc.Text = "unserved calls and unlogged agents!"
        Me.DAGuc.Visible = False
        '
        'DAG
        '
        Me.DAG.BackColor = System.Drawing.Color.Transparent
        Me.DAG.Controls.Add(Me.DAGPloi)
        Me.DAG.Controls.Add(Me.DAGPBl)
        Me.DAG.Controls.Add(Me.DAGPBp)
        Me.DAG.Controls.Add(Me.DAGPBr)
        Me.DAG.Controls.Add(Me.LabLogged)
        Me.DAG.Controls.Add(Me.AgLog)
        Me.DAG.Controls.Add(Me.DAGca)
        Me.DAG.Controls.Add(Me.DAGp)
        Me.DAG.Controls.Add(Me.DAGl)
        Me.DAG.Controls.Add(Me.DAGLr)
        Me.DAG.Controls.Add(Me.DAGLp)
        Me.DAG.Controls.Add(Me.DAGuc)
        Me.DAG.Controls.Add(Me.DAGLl)
        Me.DAG.Controls.Add(Me.DAGmax)
        Me.DAG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DAG.Location = New System.Drawing.Point(10, 391)
        Me.DAG.Name = "DAG"
        Me.DAG.Size = New System.Drawing.Size(782, 154)
        Me.DAG.TabIndex = 186
        Me.DAG.TabStop = False
        Me.DAG.Text = "agents"
        '
        'DAGPloi
        '
        Me.DAGPloi.BackColor = System.Drawing.Color.White
        Me.DAGPloi.ForeColor = System.Drawing.Color.ForestGreen
        Me.DAGPloi.Location = New System.Drawing.Point(107, 64)
        Me.DAGPloi.Maximum = 10
        Me.DAGPloi.Name = "DAGPloi"
        Me.DAGPloi.Size = New System.Drawing.Size(671, 23)
        Me.DAGPloi.Step = 1
        Me.DAGPloi.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.DAGPloi.TabIndex = 186
        '
        'LabLogged
        '
        Me.LabLogged.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabLogged.Location = New System.Drawing.Point(40, 69)
        Me.LabLogged.Name = "LabLogged"
        Me.LabLogged.Size = New System.Drawing.Size(70, 16)
        Me.LabLogged.TabIndex = 187
        Me.LabLogged.Text = "logged"
        Me.LabLogged.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AgLog
        '
        Me.AgLog.BackColor = System.Drawing.Color.White
        Me.AgLog.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AgLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.AgLog.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AgLog.Location = New System.Drawing.Point(10, 64)
        Me.AgLog.Name = "AgLog"
        Me.AgLog.ReadOnly = True
        Me.AgLog.Size = New System.Drawing.Size(26, 26)
        Me.AgLog.TabIndex = 185
        Me.AgLog.TabStop = False
        Me.AgLog.Text = "0"
        Me.AgLog.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DAGp
        '
        Me.DAGp.BackColor = System.Drawing.Color.White
        Me.DAGp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DAGp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAGp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DAGp.Location = New System.Drawing.Point(10, 122)
        Me.DAGp.Name = "DAGp"
        Me.DAGp.ReadOnly = True
        Me.DAGp.Size = New System.Drawing.Size(26, 26)
        Me.DAGp.TabIndex = 184
        Me.DAGp.TabStop = False
        Me.DAGp.Text = "0"
        Me.DAGp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DAGl
        '
        Me.DAGl.BackColor = System.Drawing.Color.White
        Me.DAGl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DAGl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAGl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DAGl.Location = New System.Drawing.Point(10, 93)
        Me.DAGl.Name = "DAGl"
        Me.DAGl.ReadOnly = True
        Me.DAGl.Size = New System.Drawing.Size(26, 26)
        Me.DAGl.TabIndex = 182
        Me.DAGl.TabStop = False
        Me.DAGl.Text = "0"
        Me.DAGl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.DBtimeM)
        Me.Panel1.Controls.Add(Me.DBtimeH)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Location = New System.Drawing.Point(16, 556)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(71, 31)
        Me.Panel1.TabIndex = 181
        '
        'DBtimeM
        '
        Me.DBtimeM.BackColor = System.Drawing.Color.White
        Me.DBtimeM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtimeM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtimeM.ForeColor = System.Drawing.Color.Black
        Me.DBtimeM.Location = New System.Drawing.Point(36, 3)
        Me.DBtimeM.Name = "DBtimeM"
        Me.DBtimeM.ReadOnly = True
        Me.DBtimeM.Size = New System.Drawing.Size(30, 24)
        Me.DBtimeM.TabIndex = 16
        Me.DBtimeM.TabStop = False
        Me.DBtimeM.Text = "00"
        Me.DBtimeM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DBtimeH
        '
        Me.DBtimeH.BackColor = System.Drawing.Color.White
        Me.DBtimeH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtimeH.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtimeH.ForeColor = System.Drawing.Color.Black
        Me.DBtimeH.Location = New System.Drawing.Point(3, 3)
        Me.DBtimeH.Name = "DBtimeH"
        Me.DBtimeH.ReadOnly = True
        Me.DBtimeH.Size = New System.Drawing.Size(26, 24)
        Me.DBtimeH.TabIndex = 14
        Me.DBtimeH.TabStop = False
        Me.DBtimeH.Text = "00"
        Me.DBtimeH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(21, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(23, 24)
        Me.TextBox3.TabIndex = 15
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = ":"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AHxxxx
        '
        Me.AHxxxx.BackColor = System.Drawing.Color.White
        Me.AHxxxx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AHxxxx.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.AHxxxx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AHxxxx.Location = New System.Drawing.Point(118, 556)
        Me.AHxxxx.Name = "AHxxxx"
        Me.AHxxxx.ReadOnly = True
        Me.AHxxxx.Size = New System.Drawing.Size(87, 31)
        Me.AHxxxx.TabIndex = 189
        Me.AHxxxx.TabStop = False
        Me.AHxxxx.Text = "000000"
        Me.AHxxxx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AH07yyyy
        '
        Me.AH07yyyy.BackColor = System.Drawing.Color.White
        Me.AH07yyyy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AH07yyyy.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.AH07yyyy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AH07yyyy.Location = New System.Drawing.Point(410, 555)
        Me.AH07yyyy.Name = "AH07yyyy"
        Me.AH07yyyy.ReadOnly = True
        Me.AH07yyyy.Size = New System.Drawing.Size(74, 31)
        Me.AH07yyyy.TabIndex = 190
        Me.AH07yyyy.TabStop = False
        Me.AH07yyyy.Text = "00000"
        Me.AH07yyyy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tct
        '
        Me.tct.AutoSize = True
        Me.tct.BackColor = System.Drawing.Color.Transparent
        Me.tct.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.tct.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tct.Location = New System.Drawing.Point(211, 561)
        Me.tct.Name = "tct"
        Me.tct.Size = New System.Drawing.Size(108, 16)
        Me.tct.TabIndex = 182
        Me.tct.Text = "total calls today"
        '
        'tca
        '
        Me.tca.AutoSize = True
        Me.tca.BackColor = System.Drawing.Color.Transparent
        Me.tca.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.tca.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tca.Location = New System.Drawing.Point(490, 561)
        Me.tca.Name = "tca"
        Me.tca.Size = New System.Drawing.Size(152, 16)
        Me.tca.TabIndex = 191
        Me.tca.Text = "abandoned calls today"
        '
        'ExitBut
        '
        Me.ExitBut.BackColor = System.Drawing.Color.Silver
        Me.ExitBut.BackgroundImage = My.Resources.Resources.logout
        Me.ExitBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ExitBut.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.ExitBut.FlatAppearance.BorderSize = 0
        Me.ExitBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.ExitBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.ExitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitBut.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitBut.ForeColor = System.Drawing.Color.White
        Me.ExitBut.Location = New System.Drawing.Point(3, 3)
        Me.ExitBut.Name = "ExitBut"
        Me.ExitBut.Size = New System.Drawing.Size(21, 21)
        Me.ExitBut.TabIndex = 195
        Me.ExitBut.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.BackgroundImage = My.Resources.Resources.Klein
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(47, 3)
        Me.Button1.Name = "Button1"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub

End Class
