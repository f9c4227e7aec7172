' Declares the main window's designer-generated controls and a large set of public and shared
' fields that the rest of the form reads and writes. Two TCP connections sit side by side. One
' uses client with stream, streamw and streamr, and the other uses Mclient with its M-prefixed
' stream, writer and reader. Each connection has five thread objects bound to Listen or MListen.
' The constructor only calls InitializeComponent, and Dispose releases the designer's component
' container before handing off to the base form.
Imports System.Net.Sockets
Imports System.IO
Imports System.Threading
Imports System.Media
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets methods declared with a Handles clause on these fields receive their
    ''' events. Assigning a different control to one of these fields detaches those handlers from
    ''' the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Setup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LostCalls As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Agents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miBraille As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miIVR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Speed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SWSource As System.Windows.Forms.Label
    Friend WithEvents SwqBusyKreis As System.Windows.Forms.PictureBox
    Friend WithEvents AutoWQ2 As System.Windows.Forms.Button
    Friend WithEvents Lab2wq As System.Windows.Forms.Label
    Friend WithEvents WarpLabel As System.Windows.Forms.Label
    Friend WithEvents WarnNoAnsw As System.Windows.Forms.Button
    Friend WithEvents ActivityC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ConHelp As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabFromWQ As System.Windows.Forms.Label
    Friend WithEvents MArbeitsbuffer As System.Windows.Forms.ListBox
    Friend WithEvents iQMMaster As System.Windows.Forms.Label
    Friend WithEvents GR03 As System.Windows.Forms.Label
    Friend WithEvents VoiceQueue As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Both timers here are Windows Forms timers, whose Tick events are raised on the UI thread.
    ''' Their handlers can therefore touch controls directly, which code running on the listener
    ''' threads declared below cannot.
    ''' </summary>
    Friend WithEvents TTStimer As System.Windows.Forms.Timer
    Friend WithEvents NoteBox As System.Windows.Forms.ListBox
    Friend WithEvents NoteText As System.Windows.Forms.TextBox
    Friend WithEvents MyNoteNumber As System.Windows.Forms.TextBox
    Friend WithEvents NoteSave As System.Windows.Forms.Button
    Friend WithEvents Notedelete As System.Windows.Forms.Button
    Friend WithEvents Note2IVR As System.Windows.Forms.Label
    Friend WithEvents Lab_CBR1 As System.Windows.Forms.Label
    Friend WithEvents Lab_CBR4 As System.Windows.Forms.Label
    Friend WithEvents Lab_CBR3 As System.Windows.Forms.Label
    Friend WithEvents Lab_CBR2 As System.Windows.Forms.Label
    Friend WithEvents CBRLabel As System.Windows.Forms.Label
    Friend WithEvents CBinWork As System.Windows.Forms.Label
    Friend WithEvents emGR As System.Windows.Forms.Button
    Friend WithEvents apGR As System.Windows.Forms.Button
    Friend WithEvents Mitternacht As System.Windows.Forms.Timer

    Public FirstStart As Boolean
    Public MFirststart As Boolean
    ''' <summary>
    ''' The explicit False matches the default a Boolean field gets anyway, so it changes nothing at
    ''' construction.
    ''' </summary>
    Public TrafficSchow As Boolean = False
    Public Mpos As Point
    Public Mposx As Integer
    Public Mposy As Integer
    Public MyAgent As Integer
    Public Taste As Integer
    Public Rekursiev As Boolean
    Public ListenErr As Boolean
    Public ANameisInList As Boolean
    Public LinkOK As Boolean
    Public Loadflag As Boolean
    Public AkFlag As Boolean
    Public Stoppflag As Boolean
    Public MLinkOK As Boolean
    Public MeineAdresse As String
    Public AbStatus As String
    Public InString As String
    Public LinkRetry As Integer
    Public MLInkRetry As Integer
    Public SekTrigger As Integer
    Public PingTA As Integer
    Public AgentCNT As Integer
    ''' <summary>
    ''' Visual Basic array bounds are upper indexes, so AgFields holds eight strings, indexed 0 to
    ''' 7. The same rule applies to every array declared in this class.
    ''' </summary>
    Private AgFields(7) As String
    Private itm As ListViewItem
    ' --------- Agent[y,x]                       0                    1                2                       3                4           5      6                  7            8               9               19                11
    Public Agent(99, 39) As String    ' X Dimension: Agent[ 0 , y ] = Agentenname - Agent[1, y] = Anzahl ges. calls - Agent[2, y] = Status - Agent[3, y] = Extension
    ' --------- Agent[y,x]                       12                    13                14                 15             16                17                18      19                20               21
    '                                       CurCall - TimeinState - WalbUzi - login Time - Login date - xup - yup - breite - GeburtsZeit - thread assignement
    Public asdf As String ' variable fuer test 
    Public nib As String
    Public SchirmMaxX As Integer
    Public SchirmMaxY As Integer
    Private stream As NetworkStream
    Private streamw As StreamWriter
    Private streamr As StreamReader
    ''' <summary>
    ''' client starts as Nothing, unlike Mclient, which is created at construction. A connected
    ''' client must be assigned before stream, streamw or streamr can be taken from it.
    ''' </summary>
    Dim client As TcpClient = Nothing
    ''' <summary>
    ''' These are five separate Thread objects with the one entry point Listen, created unstarted.
    ''' Calling Start on a thread that has already been started throws ThreadStateException, so each
    ''' object can run Listen at most once.
    ''' </summary>
    Public t As New Threading.Thread(AddressOf Listen)
    Public t2 As New Threading.Thread(AddressOf Listen)
    Public t3 As New Threading.Thread(AddressOf Listen)
    Public t4 As New Threading.Thread(AddressOf Listen)
    Public t5 As New Threading.Thread(AddressOf Listen)
    Public Threadcnt As Integer
    Private Mstream As NetworkStream
    Private Mstreamw As StreamWriter
    Private Mstreamr As StreamReader
    ''' <summary>
    ''' Mclient is constructed together with the form but is not connected until Connect is called
    ''' on it. Its streams stay Nothing until then.
    ''' </summary>
    Private Mclient As New TcpClient()
    ''' <summary>
    ''' The MListen threads follow the same rule as the Listen ones: each object can be started only
    ''' once, and five objects give five possible runs.
    ''' </summary>
    Public Mt As New Threading.Thread(AddressOf MListen)
    Public Mt2 As New Threading.Thread(AddressOf MListen)
    Public Mt3 As New Threading.Thread(AddressOf MListen)
    Public Mt4 As New Threading.Thread(AddressOf MListen)
    Public Mt5 As New Threading.Thread(AddressOf MListen)
    Public MThreadcnt As Integer
    Public Warschonmal As Boolean
    Public MWarschonmal As Boolean
    ''' <summary>
    ''' nick has a non-empty starting value, so reading it before it is assigned never returns
    ''' Nothing.
    ''' </summary>
    Private nick As String = "unknown" 'initialize variable
    ''' <summary>
    ''' Pfad is Shared, so one value is seen by every Form1 instance and by code that reads
    ''' Form1.Pfad without an instance.
    ''' </summary>
    Public Shared Pfad As String
    Public Windim As Integer
    Public Tabdim As Integer
    Public ConfFields(5) As String
    Public citm As ListViewItem
    Public WQitem As ListViewItem
    Public WQFields(2) As String
    Public ConfCHG As Boolean
    Public Edition As String
    Public Version As String
    Public Build As String
    Public basetext As String
    Dim TrunkFlag As Boolean
    Dim ClearFlag As Boolean
    Public CCnt As Integer
    Public SWQCCnt As Integer
    Public Shared McPx As Integer
    Public Shared McPy As Integer
    Public MCI As ListViewItem
    Public MCIFields(5) As String
    ''' <summary>
    ''' The user32 GetAsyncKeyState call returns a Short. Its high bit is set while the key is down,
    ''' and its low bit is set if the key was pressed since the previous call.
    ''' </summary>
    Public Declare Function GetAsyncKeyState Lib "user32" Alias "GetAsyncKeyState" (ByVal vKey As Integer) As Short
    ''' <summary>
    ''' As a 16-bit value, -32767 is &amp;H8001, with both bits set. A key held continuously since
    ''' the last poll reads -32768 (&amp;H8000) and does not equal this constant, so a comparison
    ''' against it matches only a fresh press with the key still down.
    ''' </summary>
    Public Const KeyPressed As Integer = -32767 'The constant value -32767
    Public PCKeyB As Boolean
    Public SeeCallDetail As Boolean
    Public SWQexist As Boolean
    Public myRing As Boolean
    Public AutoPauseStart As Integer
    Public AutoPauseStop As Integer
    Public MainQueueName As String
    Public SWQName As String
    ''' <summary>
    ''' Every array in this class starts at index 0, so -1 is out of range for all of them. Using
    ''' this value as an index before it is set raises IndexOutOfRangeException.
    ''' </summary>
    Public MyAgentPosition As Integer = -1
    Public L1WQ As Boolean
    Public L2WQ As Boolean
    Public PrioMyWQ As Boolean
    Public EFWQ As Boolean
    Public Ts2wq As Boolean
    Public StatAG As Boolean
    Public StatRR As Boolean
    Public StatWQ As Boolean
    Public Stat2WQ As Boolean
    Public StatIVR As Boolean
    Public fname1 As String
    Public fname2 As String
    Public fname3 As String
    Public fname4 As String
    Public fname5 As String
    Public fname6 As String
    Public myLounchCN As String
    Public HideUR As Boolean
    Public NurSetup As Boolean
    Public mycnt As Integer
    Public mouseOffset As Point
    Public AgentenHeader As Boolean
    Public LoginAuto As Boolean
    Public MyPhoneIP As String
    Public seeIVR As Boolean
    Public seeChINOUT As Boolean
    Public RRsW As Integer
    ''' <summary>
    ''' NameGab has 101 rows of two columns, with the column meanings given in the trailing comment.
    ''' </summary>
    Public NameGab(100, 1) As String '0=Nr. 1=Name
    ''' <summary>
    ''' These Shared flags hold a single value across all Form1 instances, so changing one on any
    ''' instance changes it for all.
    ''' </summary>
    Public Shared admin_act As Boolean
    Public Shared ColorAgent As Boolean
    Public Shared NoServer As Boolean
    Public Shared JustMeMin As Boolean
    Public Shared SwapDate As Boolean
    Public Shared MSwapDate As Boolean
    Public CNTDW As Integer
    Public ShowCNTWnd As Boolean
    Public MeineSrache As Integer
    Public DynAGNT As Integer
    Public DynAGNT2 As Integer
    Public WQ1SW As Integer
    Public WQ2SW As Integer
    Public WQ22 As Integer
    Public RufTO As Boolean
    Public SekSZCNT As Long
    Public SekSZmin As Integer
    Public SekFollow As Boolean
    Public spricht As Boolean
    Public MyfGotFacus As Boolean
    Public CallFrom2WQ As Boolean
    Public Intransit As Boolean
    Public Auto2WQ As Boolean
    Public histCC1 As Integer
    Public histCC2 As Integer
    Public TransitTO As Integer
    Public SelTab As Integer
    Public do1wq As Boolean
    Public do2wq As Boolean
    Public agflag As Boolean
    Public noNach As Boolean
    Public ShowFrame As Boolean
    ''' <summary>
    ''' Mycolor starts as Black rather than Color.Empty, so reading it before it is configured still
    ''' gives a drawable color.
    ''' </summary>
    Public Mycolor As Color = Color.Black
    Public MasterBetrieb As Boolean = False
    Public FlLabel As String
    Public SlLabel As String
    Public PresLabel As String
    Public MQueue As String
    Public SQueue As String
    Public CursorBrail As Boolean
    Public MyhotKey As Integer
    Public myHK As Integer
    ''' <summary>
    ''' AgCol has seven slots, 0 to 6, matching the seven meanings listed in the trailing comment.
    ''' </summary>
    Public AgCol(6) As Integer '0bgCol 1=IDLE 2=INWORK 3=Ring (incoming) 4=Ringing (outgoing) 5= Noansw 6=Pres0
    Public Warte As Boolean
    Public manualIN As Boolean
    Public SkipAgent As Boolean
    Public wq1ok As Boolean
    Public wq2ok As Boolean
    Public RcdCNT As Integer
    Public HcdCNT As Integer
    Public AgenCNTchange As Boolean = False
    Public SAgenCNTchange As Boolean = False
    Public TabFirstINI As Boolean = False
    Public NoTimestamp As Boolean = False
    Public SichtbareAgenten As Integer = 0
    Public idle_forecolor As String
    Public busy_forecolor As String
    Public ring_forecolor As String
    Public pres_forecolor As String
    Public group_forecolor As String
    Public idle_BGD As String
    Public idleBGD As Color
    Public idleColor As Color
    Public busyColor As Color
    Public ringColor As Color
    Public presColor As Color
    Public groupColor As Color
    Public vdig As Integer
    Public sdig As Integer
    Public MyUID As String
    Public iQMpassword As String
    Public HideAgents As Boolean
    Public showConError As Boolean = True
    Public MeinAgent As Boolean = False

    Public FocusEin As Boolean
    Public BreiteAgenten As Boolean
    ''' <summary>
    ''' This is the older ContextMenu class, created with the form. It is separate from the ConHelp
    ''' ContextMenuStrip declared above.
    ''' </summary>
    Public ContextMenu1 As New System.Windows.Forms.ContextMenu()
    Public StopNOW As Boolean = False
    Public T2S As Boolean = False
    ''' <summary>
    ''' The SpeechSynthesizer is created when the form is constructed, before InitializeComponent
    ''' runs. It comes from System.Speech, so that assembly must be referenced.
    ''' </summary>
    Public synth As New Speech.Synthesis.SpeechSynthesizer()
    Public Textcopy As String
    Public DeltaText As String
    Public BrText As String
    Public mySP As Integer
    Public myCC As Integer
    Public myAC As Integer
    Public myCtodo As Boolean = False
    Public myNotesON As Boolean = False
    Public myNotesVisible As Boolean = False
    Public NotePath As String
    Public NoteFile As String
    Public AutoNextCall As Boolean = False
    Public AutoIniDone As Boolean
    Public OutTrig As Boolean
    Public OutbTrig As Boolean
    Public Outkey As Boolean
    Public AutoCall As Boolean
    Public BlinckCall As Boolean
    ''' <summary>
    ''' openWin has five flags, indexed 0 to 4.
    ''' </summary>
    Public openWin(4) As Boolean
    ''' <summary>
    ''' DTMFdigit and DTMFtext each have 21 slots, indexed 0 to 20.
    ''' </summary>
    Public DTMFdigit(20) As String
    Public DTMFtext(20) As String
    Public erl As Integer
    Public TimerJob As Integer
    Public timerLcnt As Integer
    ''' <summary>
    ''' Quarterfeld is 100 by 20 (2,000 doubles), and QuarterWeek is 32 by 20 by 2 (1,280 doubles).
    ''' Both second dimensions run 0 to 19, matching the twenty column meanings in the comment after
    ''' QuartSplitString.
    ''' </summary>
    Public Quarterfeld(99, 19), QuarterWeek(31, 19, 1) As Double
    Public QuarterPointer, QfeldP As Integer
    ''' <summary>
    ''' QuartSplitString is declared without bounds, so it is Nothing until an array is assigned to
    ''' it.
    ''' </summary>
    Public QuartSplitString() As Object
    ' 0 Calldatum, 1 h, 2 min, 3 Sekunde, 4 CLID, 5 SZ, 6 HTZ, 7 VMZ, 8 CNTZ, 9 ACZ, 10 PAZ, 11 GrößerWrapZZ, 12 HND, 13 AnswOK - SL MUSS STIMMEN 14 WQN, 15 TAG, 16 unbenutze Tage seit Monatsanfang, 17 Tagnummer, 18 unbenutze Stunden seit Tagesanfang, 19 Stundennummer
    Public StatShow As Boolean
    Public AktTag As Integer
    Public Supervisor As Boolean
    Public LinkBusy As Boolean ' ---- kennzeichet, dass die Welle noch verarbeitet wird, wenn der Trafficshaper zuschlaegt, Pakete zu verzoegern 
    Public AgentItem As ListViewItem ' ----- Item für Agentenliste, um Agentenstatus anzuzeigen 
    ''' <summary>
    ''' gDau is six rows by four columns of Long, all zero at construction.
    ''' </summary>
    Public gDau(5, 3) As Long ' Globale Durchschnittszahlen - total gTCZ, gAnsC, gTaPCo mehr kommen, welche, muss ich noch mir überlegen
    Public SuTime As String
    Public WTpointer As Integer
    Public SLC As Integer
    ''' <summary>
    ''' TMprocess holds 51 rows of two strings, indexed 0 to 50 and 0 to 1.
    ''' </summary>
    Public TMprocess(50, 1) As String ' Transition Matrix //first0 - NoComputationfirst 1  ready for calculating first1
    Public TMcnt As Integer
    Public mediaGrab As Boolean
    Public emailGrab As Boolean
    Public eStatSend As Boolean = False
    Public eStatFinish As Boolean = False
    Public myMailday As Integer
    Public DayDone As Boolean
    Public SpBr As Integer = 14 'Spracherkennungsbreite, wie viele Zeichen werden überprüft, defaultwert =14, bei 8 Buchstaben
    Public SuperKeepAlive As Integer 'ersetzt zunächst 3 Timer mit einem Timerevent

    ''' <summary>
    ''' Visual Basic runs field initializers at the start of the constructor, right after the base
    ''' constructor. The threads, Mclient, synth and ContextMenu1 therefore already exist when
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures MyBase.Dispose runs even if disposing the component container
        ' throws, so the form's own handle and resources are still released.
        Try
            ' disposing is False when the call comes from a finalizer, and then the managed
            ' container is left alone. AndAlso short-circuits, so components is never dereferenced
            ' while it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
