Imports System.IO.Ports
Imports System.Xml.XPath
Imports System.Xml
Imports System.Net.Sockets
Imports System.Speech.Synthesis


Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Reads the settings file into the Konfig controls and into this form's flags, then builds and
    ''' applies the interface texts. The order is fixed: timers off and controls hidden, the XML
    ''' elements walked, defaults and master mode derived, "me.xag" keys collected from the English
    ''' resource and replaced from the chosen language, texts applied to this form, the dashboard
    ''' and BCconf, then tooltips, colours and visibility set before the timers restart. Konfig
    ''' controls are both filled and read back here, so later steps depend on values set earlier in
    ''' the same call.
    ''' </summary>
    Sub setup_lesen()

        ' Holds the character count of the "SignSynch" value, which sizes the Braille window;
        ' nothing else in this method uses it.
        Dim pchke As Int32

        ' The timers stay off and Loadflag stays True until the end of the method. An exception
        ' while reading leaves them that way.
        AkTimer.Enabled = False
        Timer1.Enabled = False
        ' These five controls and the two login flags start hidden or False on every load. Nothing
        ' later in this method makes the controls visible again, and Label3 only receives text.
        StatChange.Visible = False
        SecWQChange.Visible = False
        AutoPto.Visible = False
        LoginAuto = False
        ANameisInList = False
        ActivityC.Visible = False
        Label3.Visible = False

        ' The language list is rebuilt before reading, so the "Language" attribute can select one
        ' of these entries.
        Konfig.Sprache.Items.Clear()
        ' The insertion order gives English index 0, Deutsch 1, Italiano 2 and Francais 3. These
        ' positions differ from the MeineSrache numbers chosen after reading, where Italiano is 3
        ' and Francais is 2.
        Konfig.Sprache.Items.Add("English")
        Konfig.Sprache.Items.Add("Deutsch")
        Konfig.Sprache.Items.Add("Italiano")
        Konfig.Sprache.Items.Add("Francais")

        ' The settings file is opened from the folder held in Pfad, and a missing file throws on
        ' the first Read. Only attributes of the listed elements are read. Element and attribute
        ' names are case-sensitive, and unknown ones are skipped.
        Dim xmlReader As XmlReader = New XmlTextReader(Pfad & "telbeZas_Setup.xml")
        ' Loadflag turns True only once the reader object exists. It is cleared right after the
        ' translated texts are applied, which is before the docking, colour and dashboard steps at
        ' the end.
        Loadflag = True
        With xmlReader
            ' mb and mbi are used only by the later loops that walk the controls of this form and
            ' of BCconf.
            Dim mb As Control
            Dim mbi As Control
            ' Every node of the document is visited, so element names match wherever they sit in
            ' the tree. If an element appears twice, the second one's attributes overwrite the
            ' first, and an element with no attributes changes nothing.
            While .Read()
                ' Only element nodes are inspected. Text, comments and end tags fall through with
                ' no action.
                Select Case .NodeType
                    Case XmlNodeType.Element ' The node is an element
                        Select Case .Name
                            Case "Comunications"
                                ' MoveToNextAttribute leaves the reader on the element's last
                                ' attribute. The next Read then moves to the following node, so
                                ' children of this element are still visited by the outer loop.
                                If .AttributeCount > 0 Then
                                    While .MoveToNextAttribute()
                                        Select Case .Name
                                            ' The name is taken exactly as written. If both it and
                                            ' IpPhoneAdr end up empty, a generated name replaces
                                            ' it near the end of the method.
                                            Case "CN"
                                                Konfig.CN.Text = .Value
                                            Case "ServerTCPIP"
                                                ' An empty address falls back to the local host, and
                                                ' an empty port falls back to 8000.
                                                If .Value = "" Then
                                                    Konfig.iSSIPadr.Text = "127.0.0.1"
                                                Else
                                                    Konfig.iSSIPadr.Text = .Value
                                                End If
                                            ' The port stays text with no numeric check, so "80a"
                                            ' is stored unchanged. It is later compared as text
                                            ' with MServerPort to decide master mode.
                                            Case "ServerPort"
                                                If .Value = "" Then
                                                    Konfig.iSSPort.Text = "8000"
                                                Else
                                                    Konfig.iSSPort.Text = .Value
                                                End If
                                            ' Unlike the primary server, the master address and
                                            ' port get no default. Leaving either one empty keeps
                                            ' master mode off after reading.
                                            Case "MServerTCPIP"
                                                Konfig.MiSSIPadr.Text = .Value
                                            Case "MServerPort"
                                                Konfig.MiSSPort.Text = .Value
                                            Case "ShowConference"
                                            Case "HideAgentView"

                                            Case "LocalKonf"
                                                ' A flag is on only for the exact text "ON"; any
                                                ' other value turns it off. An attribute absent from
                                                ' the file leaves its control unchanged.
                                                If .Value = "ON" Then
                                                    Konfig.LocalKonf.Checked = True
                                                Else
                                                    Konfig.LocalKonf.Checked = False
                                                End If
                                            ' The address goes both into the box and into
                                            ' MyPhoneIP, which the name fallback near the end
                                            ' checks together with CN.
                                            Case "IpPhoneAdr"
                                                Konfig.IpPhoneAdr.Text = .Value
                                                MyPhoneIP = .Value
                                            Case "LogOther"
                                                If .Value = "ON" Then
                                                    Konfig.LogOther.Checked = True
                                                Else
                                                    Konfig.LogOther.Checked = False
                                                End If
                                            Case "IPadapter"
                                                Konfig.OwnTCP.Text = .Value
                                            ' The checkbox and SwapDate are set from the same
                                            ' test, so the two agree after this attribute is read.
                                            Case "SwapDD"
                                                If .Value = "ON" Then
                                                    Konfig.SwapDD.Checked = True
                                                    SwapDate = True
                                                Else
                                                    Konfig.SwapDD.Checked = False
                                                    SwapDate = False
                                                End If
                                            ' MSwapDD is read independently of SwapDD, so
                                            ' MSwapDate can be on while SwapDate is off.
                                            Case "MSwapDD"
                                                If .Value = "ON" Then
                                                    Konfig.MSwapDD.Checked = True
                                                    MSwapDate = True
                                                Else
                                                    Konfig.MSwapDD.Checked = False
                                                    MSwapDate = False
                                                End If
                                            Case "iQMpassword"
                                                Konfig.iQMpassword.Text = .Value
                                                ' iQMpassword keeps the value exactly as stored in
                                                ' the file. Only the box shows it after passing
                                                ' through AESent.
                                                iQMpassword = Konfig.iQMpassword.Text
                                                ' Swapping this line with the one above would make
                                                ' iQMpassword receive the AESent result instead of
                                                ' the stored text.
                                                Konfig.iQMpassword.Text = AESent(Konfig.iQMpassword.Text)
                                        End Select
                                    End While


                                End If

                            Case "Aktivity"
                                If .AttributeCount > 0 Then
                                    While .MoveToNextAttribute()
                                        Select Case .Name
                                            ' Both interval texts are copied as written, with no
                                            ' numeric check or default. An empty attribute leaves
                                            ' its box empty.
                                            Case "Aktivity_Intervall"
                                                Konfig.SekInt.Text = .Value
                                            Case "NoAnswer_Intervall"
                                                Konfig.NoAnswer.Text = .Value
                                            ' ShowCD drives three things at once: the checkbox,
                                            ' ShowCNTWnd and the visibility of the dashboard's
                                            ' Statistics control.
                                            Case "ShowCD"
                                                If .Value = "ON" Then
                                                    Konfig.ShowCD.Checked = True
                                                    ShowCNTWnd = True
                                                    DashBoard.Statistics.Visible = True
                                                Else
                                                    Konfig.ShowCD.Checked = False
                                                    ShowCNTWnd = False
                                                    DashBoard.Statistics.Visible = False
                                                End If
                                            Case "ManualPause"
                                                ' Val reads leading digits, so "5 min" gives 5 and
                                                ' keeps the original text "5 min". An empty value,
                                                ' "abc" or "0" all become "0". A negative value such
                                                ' as "-3" is nonzero and is kept too.
                                                If Val(.Value) = 0 Then
                                                    Konfig.ManPause.Text = "0"

                                                Else
                                                    Konfig.ManPause.Text = .Value
                                                End If
                                            Case "AutoPauseFlag"
                                                If .Value = "ON" Then
                                                    Konfig.AutoPFlag.Checked = True

                                                Else
                                                    Konfig.AutoPFlag.Checked = False
                                                End If
                                            ' The raw text goes into the box before the numeric
                                            ' test. A value that hides the panel therefore still
                                            ' appears in the setup dialog.
                                            Case "AutoPauseStart"
                                                Konfig.AutoPStart.Text = .Value
                                                If Val(.Value) > 0 Then
                                                    APpannel.Visible = True
                                                    ' The entered value is stored times 60, so "5"
                                                    ' becomes 300. A zero, negative or non-numeric value
                                                    ' hides the auto-pause panel and leaves
                                                    ' AutoPauseStart as it was.
                                                    AutoPauseStart = Val(.Value) * 60
                                                    ' APSh.Tag receives the seconds value.
                                                    ' CNTdAutoPStart is called only after both
                                                    ' AutoPauseStart and the tag hold it, so that call
                                                    ' sees the new start time.
                                                    APSh.Tag = AutoPauseStart
                                                    CNTdAutoPStart()

                                                Else
                                                    APpannel.Visible = False
                                                End If

                                            Case "AutoPauseStop"
                                                Konfig.AutoPStop.Text = .Value
                                                ' Unlike the start value, the stop value is applied
                                                ' even when zero. "0" or a non-numeric value gives
                                                ' 0.
                                                AutoPauseStop = Val(.Value) * 60
                                                ' APEh.Tag mirrors AutoPauseStop before
                                                ' CNTdAutoPStop runs, in the same order used for the
                                                ' start value. For "90", both hold 5400.
                                                APEh.Tag = AutoPauseStop
                                                CNTdAutoPStop()


                                            ' The CFU flags are only copied into their checkboxes;
                                            ' this method takes no further action on them.
                                            Case "CFUClear"
                                                If .Value = "ON" Then
                                                    Konfig.CFUClear.Checked = True
                                                Else
                                                    Konfig.CFUClear.Checked = False
                                                End If
                                            Case "CFUonly"
                                                If .Value = "ON" Then
                                                    Konfig.CFUonly.Checked = True
                                                Else
                                                    Konfig.CFUonly.Checked = False
                                                End If
                                            ' The destination text is kept exactly as written,
                                            ' including an empty value.
                                            Case "CFUDestination"
                                                Konfig.CFUDestination.Text = .Value
                                            ' Autostart, Autostop, OutNR, InNR, LouchemyPBX,
                                            ' StartAuto and the two queue flags below use the same
                                            ' "ON" test and only set checkboxes. StartAuto is read
                                            ' again near the end to choose the argument passed to
                                            ' A2wqS.
                                            Case "Autostart"
                                                If .Value = "ON" Then
                                                    Konfig.AutoStart.Checked = True
                                                Else
                                                    Konfig.AutoStart.Checked = False
                                                End If
                                            Case "Autostop"
                                                If .Value = "ON" Then
                                                    Konfig.Autostop.Checked = True
                                                Else
                                                    Konfig.Autostop.Checked = False
                                                End If
                                            Case "OutNR"
                                                If .Value = "ON" Then
                                                    Konfig.OutNR.Checked = True
                                                Else
                                                    Konfig.OutNR.Checked = False
                                                End If
                                            Case "InNR"
                                                If .Value = "ON" Then
                                                    Konfig.InNR.Checked = True
                                                Else
                                                    Konfig.InNR.Checked = False
                                                End If
                                            Case "LouchemyPBX"
                                                If .Value = "ON" Then
                                                    Konfig.LouchemyPBX.Checked = True
                                                Else
                                                    Konfig.LouchemyPBX.Checked = False
                                                End If
                                            Case "StartAuto"
                                                If .Value = "ON" Then
                                                    Konfig.StartAuto.Checked = True
                                                Else
                                                    Konfig.StartAuto.Checked = False
                                                End If
                                            Case "AgenAutoMan2wq"
                                                If .Value = "ON" Then
                                                    Konfig.AgenAutoMan2wq.Checked = True
                                                Else
                                                    Konfig.AgenAutoMan2wq.Checked = False
                                                End If
                                            Case "Manual2WQ"
                                                If .Value = "ON" Then
                                                    Konfig.Manual2WQ.Checked = True
                                                Else
                                                    Konfig.Manual2WQ.Checked = False
                                                End If
                                            ' The text is copied as written, with no default.
                                            Case "pmyPBX"
                                                Konfig.pmyPBX.Text = .Value
                                        End Select
                                    End While

                                End If

                            ' SupVis, ShowStat, ShowAgentView and Dashboard read one another's
                            ' results. Their order inside this element therefore changes which
                            ' value each one sees.
                            Case "Dashboard"
                                If .AttributeCount > 0 Then
                                    While .MoveToNextAttribute()
                                        Select Case .Name
                                            Case "SupVis"
                                                If .Value = "ON" Then
                                                    Supervisor = True
                                                    Konfig.SupVis.Checked = True
                                                    ' This hides the form for supervisors. The OFF
                                                    ' branch of the Dashboard attribute then leaves it
                                                    ' hidden, because it shows the form only when
                                                    ' Supervisor is False.
                                                    Me.Hide()
                                                Else
                                                    Supervisor = False
                                                    Konfig.SupVis.Checked = False
                                                End If
                                            Case "ShowStat"
                                                ' Supervisor reflects the file only if "SupVis" was
                                                ' read earlier in this same element. If ShowStat
                                                ' comes first, the previous Supervisor value
                                                ' decides.
                                                If .Value = "ON" And Supervisor = False Then
                                                    Konfig.ShowStat.Checked = True
                                                    StatShow = True
                                                    ' ShowCD under Aktivity also sets
                                                    ' Statistics.Visible. Whichever of the two
                                                    ' attributes the file holds later wins.
                                                    DashBoard.Statistics.Visible = True
                                                Else
                                                    Konfig.ShowStat.Checked = False
                                                    StatShow = False
                                                    ' Any value other than "ON", or supervisor mode,
                                                    ' clears the checkbox, StatShow and the Statistics
                                                    ' control together.
                                                    DashBoard.Statistics.Visible = False
                                                End If
                                            Case "Dashboard"
                                                ' Turning the dashboard on shows both DashBoard and
                                                ' Dash, and turning it off hides both. The end of
                                                ' the method can force it back on when ShowStat or
                                                ' SupVis is checked.
                                                If .Value = "ON" Then
                                                    Konfig.DashON.Checked = True
                                                    DashBoard.Visible = True
                                                    Dash.Visible = True

                                                    ' This reads the ShowAV box, which the
                                                    ' "ShowAgentView" attribute fills. Attribute order
                                                    ' in the file decides whether the stored value or
                                                    ' the previous one is used here.
                                                    If Konfig.ShowAV.Checked = False Then
                                                        Me.Hide()
                                                    End If

                                                Else

                                                    Konfig.DashON.Checked = False
                                                    DashBoard.Visible = False
                                                    Dash.Visible = False
                                                    ' Showing the form here can undo an earlier Hide.
                                                    ' With Supervisor False, a Dashboard value other
                                                    ' than "ON" leaves the form visible at this point.
                                                    If Supervisor = False Then

                                                        Me.Show()

                                                    End If

                                                End If

                                            ' AutoMailS only sets its checkbox. MailStat also
                                            ' toggles the dashboard's myMail control.
                                            Case "AutoMailS"
                                                If .Value = "ON" Then
                                                    Konfig.AutoMailS.Checked = True
                                                Else
                                                    Konfig.AutoMailS.Checked = False

                                                End If
                                            Case "MailStat"
                                                If .Value = "ON" Then
                                                    Konfig.MailStat.Checked = True
                                                    DashBoard.myMail.Visible = True
                                                Else
                                                    Konfig.MailStat.Checked = False
                                                    DashBoard.myMail.Visible = False
                                                End If
                                            ' ShowAgentView sets only the checkbox. The Dashboard
                                            ' attribute and the forced dashboard step at the end
                                            ' read that box to decide whether to hide this form.
                                            Case "ShowAgentView"
                                                If .Value = "ON" Then
                                                    Konfig.ShowAV.Checked = True

                                                Else
                                                    Konfig.ShowAV.Checked = False

                                                End If

                                            Case "DashCalls"
                                                ' Values below 2 become "2", including empty or
                                                ' non-numeric ones, since Val gives 0 for those. The
                                                ' same text then sets the progress bar maximum and
                                                ' its label.
                                                If Val(.Value) < 2 Then
                                                    Konfig.DashCalls.Text = "2"
                                                Else
                                                    Konfig.DashCalls.Text = .Value
                                                End If
                                                ' The text was normalised first, so Val here is at
                                                ' least 2. For example, "15" gives a maximum of 15
                                                ' and the label "15", while "1" gives 2 and "2".
                                                DashBoard.DCAPB.Maximum = Val(Konfig.DashCalls.Text)
                                                DashBoard.DCAmax.Text = Konfig.DashCalls.Text

                                            Case "DashTime"
                                                ' A zero, empty or non-numeric value becomes "30"
                                                ' before it sets the wait-time bar maximum.
                                                If Val(.Value) = 0 Then
                                                    Konfig.DashTime.Text = "30"
                                                Else
                                                    Konfig.DashTime.Text = .Value

                                                End If
                                                ' For "45", the wait-time bar maximum becomes 45 and
                                                ' DWTmax shows "45". For an empty value, both use
                                                ' 30.
                                                DashBoard.DWTPB.Maximum = Val(Konfig.DashTime.Text)
                                                DashBoard.DWTmax.Text = Konfig.DashTime.Text

                                            ' SzuN only chooses the checkbox state, but DashAdapt
                                            ' is called in both branches, right after the box is
                                            ' updated.
                                            Case "SzuN"
                                                If .Value = "ON" Then
                                                    Konfig.SechszehnZuNeun.Checked = True

                                                Else
                                                    Konfig.SechszehnZuNeun.Checked = False

                                                End If
                                                DashBoard.DashAdapt()

                                            ' StopIQM sets the checkbox and the dashboard's QMexit
                                            ' control from one test, so the two always match.
                                            Case "StopIQM"
                                                If .Value = "ON" Then
                                                    DashBoard.QMexit.Visible = True
                                                    Konfig.StopIQM.Checked = True

                                                Else
                                                    DashBoard.QMexit.Visible = False
                                                    Konfig.StopIQM.Checked = False

                                                End If

                                            Case "DashAgent"
                                                ' This value is compared after AESent, unlike the
                                                ' plain "ON" checks elsewhere.
                                                If AESent(.Value) = "ON" Then
                                                    ' iQM_Admin is set from the same converted test as
                                                    ' the checkbox, so both follow the AESent result
                                                    ' rather than the raw text.
                                                    Konfig.iQM_Server.Checked = True
                                                    iQM_Admin = True

                                                Else
                                                    Konfig.iQM_Server.Checked = False
                                                    iQM_Admin = False

                                                End If
                                            ' The wave file path is stored as text only.
                                            Case "WaveFile"
                                                Konfig.WaveFile.Text = .Value

                                        End Select
                                    End While


                                End If

                            ' The parentheses around "Layout" do not change the match; it is
                            ' compared like the other element names.
                            Case ("Layout")
                                If .AttributeCount > 0 Then
                                    While .MoveToNextAttribute()
                                        Select Case .Name
                                            ' AlwaysFG applies one TopMost value to six windows,
                                            ' this form included, so they stay in step. Any other
                                            ' value clears TopMost on all six.
                                            Case "AlwaysFG"
                                                If .Value = "ON" Then
                                                    Konfig.AlwaysFG.Checked = True
                                                    Agenten.TopMost = True
                                                    WQview.TopMost = True
                                                    SWQQview.TopMost = True
                                                    RRliste.TopMost = True
                                                    Me.TopMost = True
                                                    IVR.TopMost = True
                                                Else
                                                    Konfig.AlwaysFG.Checked = False
                                                    Agenten.TopMost = False
                                                    WQview.TopMost = False
                                                    SWQQview.TopMost = False
                                                    RRliste.TopMost = False
                                                    Me.TopMost = False
                                                    IVR.TopMost = False
                                                End If

                                            ' Docking only sets the checkbox here. After reading,
                                            ' a checked box makes the method call DockMyWin.
                                            Case "Docking"
                                                If .Value = "ON" Then
                                                    Konfig.Docking.Checked = True

                                                Else
                                                    Konfig.Docking.Checked = False


                                                End If
                                            ' PopIfAlarm maps to the AlarmPop checkbox, whose name
                                            ' differs from the attribute's.
                                            Case "PopIfAlarm"
                                                If .Value = "ON" Then
                                                    Konfig.AlarmPop.Checked = True

                                                Else
                                                    Konfig.AlarmPop.Checked = False

                                                End If
                                            ' PCKeyB and KeyBON are set together from the same
                                            ' test.
                                            Case "PCKeyboard"
                                                If .Value = "ON" Then
                                                    PCKeyB = True
                                                    Konfig.KeyBON.Checked = True
                                                Else
                                                    PCKeyB = False

                                                    Konfig.KeyBON.Checked = False
                                                End If

                                            Case "ColorAgent"
                                                If .Value = "ON" Then
                                                    Konfig.ColorAgent.Checked = True
                                                    ColorAgent = True
                                                Else
                                                    Konfig.ColorAgent.Checked = False
                                                    ColorAgent = False


                                                    ' The list turns gray only when agent colouring is
                                                    ' off. When it is on, the list colour is set at the
                                                    ' end of the method.
                                                    Agenten.ListView1.BackColor = Color.Gray

                                                End If
                                            ' Dark only sets its checkbox here. Near the end, with
                                            ' agent colouring on, that checkbox's back colour
                                            ' becomes the agent list background.
                                            Case "Dark"
                                                If .Value = "ON" Then
                                                    Konfig.Dark.Checked = True
                                                Else
                                                    Konfig.Dark.Checked = False
                                                End If
                                            ' NurIchKlein sets JustMeMin along with its checkbox.
                                            Case "NurIchKlein"
                                                If .Value = "ON" Then
                                                    JustMeMin = True
                                                    Konfig.NurIchKlein.Checked = True
                                                Else
                                                    JustMeMin = False
                                                    Konfig.NurIchKlein.Checked = False
                                                End If

                                            ' SeeCalls keeps SeeCallDetail in step with its
                                            ' checkbox.
                                            Case "SeeCalls"
                                                If .Value = "ON" Then
                                                    Konfig.SeeCalls.Checked = True
                                                    SeeCallDetail = True

                                                Else
                                                    Konfig.SeeCalls.Checked = False
                                                    SeeCallDetail = False

                                                End If

                                            Case "IVR"
                                                If .Value = "ON" Then
                                                    Konfig.IVRJobs.Checked = True
                                                    seeIVR = True
                                                    DashBoard.OutGR.Visible = True

                                                Else
                                                    ' Turning IVR off hides many related controls.
                                                    ' Turning it on shows only OutGR, and the others
                                                    ' keep whatever visibility they had.
                                                    Konfig.IVRJobs.Checked = False
                                                    seeIVR = False
                                                    miIVR.Visible = False
                                                    CFCNT2.Visible = False
                                                    CBRLabel.Visible = False
                                                    CBinWork.Visible = False
                                                    DashBoard.IVRCNT.Visible = False
                                                    DashBoard.LabelCBR.Visible = False
                                                    IVR.Visible = False
                                                    DashBoard.OutGR.Visible = False

                                                End If
                                            ' IVRmin only sets its checkbox.
                                            Case "IVRmin"
                                                If .Value = "ON" Then
                                                    Konfig.IVRmin.Checked = True
                                                Else
                                                    Konfig.IVRmin.Checked = False
                                                End If

                                            ' Each IVR name goes into its Konfig box and is then
                                            ' read back from that box into the matching Lab_CBR
                                            ' label's text. Each IVRpath goes into the same
                                            ' label's Tag, so label n pairs IVRname n with IVRpath
                                            ' n.
                                            Case "IVRname1"
                                                Konfig.IVRname1.Text = .Value
                                                Lab_CBR1.Text = Konfig.IVRname1.Text
                                            Case "IVRname2"
                                                Konfig.IVRname2.Text = .Value
                                                Lab_CBR2.Text = Konfig.IVRname2.Text
                                            Case "IVRname3"
                                                Konfig.IVRname3.Text = .Value
                                                Lab_CBR3.Text = Konfig.IVRname3.Text
                                            Case "IVRname4"
                                                Konfig.IVRname4.Text = .Value
                                                Lab_CBR4.Text = Konfig.IVRname4.Text

                                            Case "IVRpath1"
                                                Konfig.IVRpath1.Text = .Value
                                                Lab_CBR1.Tag = Konfig.IVRpath1.Text
                                            Case "IVRpath2"
                                                Konfig.IVRpath2.Text = .Value
                                                Lab_CBR2.Tag = Konfig.IVRpath2.Text
                                            Case "IVRpath3"
                                                Konfig.IVRpath3.Text = .Value
                                                Lab_CBR3.Tag = Konfig.IVRpath3.Text
                                            Case "IVRpath4"
                                                Konfig.IVRpath4.Text = .Value
                                                Lab_CBR4.Tag = Konfig.IVRpath4.Text
                                            ' HideUnreg sets HideUR along with its checkbox.
                                            Case "HideUnreg"
                                                If .Value = "ON" Then
                                                    Konfig.HideUnreg.Checked = True
                                                    HideUR = True
                                                Else
                                                    Konfig.HideUnreg.Checked = False
                                                    HideUR = False
                                                End If

                                            Case "Language"
                                                Konfig.Sprache.Text = .Value
                                            Case "Password"
                                                ' The box shows the converted value. Unlike
                                                ' iQMpassword, no copy of the stored text is kept in
                                                ' a variable.
                                                Konfig.Password.Text = AESent(.Value)
                                            ' This flag is inverted. "ON" checks Skin and sets
                                            ' seeChINOUT False, and any other value clears Skin
                                            ' and sets seeChINOUT True.
                                            Case "Skin_Hi"
                                                If .Value = "ON" Then
                                                    Konfig.Skin.Checked = True
                                                    seeChINOUT = False
                                                Else
                                                    Konfig.Skin.Checked = False
                                                    seeChINOUT = True
                                                End If
                                            Case "RRSchW"
                                                ' The box keeps the text, while RRsW takes its
                                                ' number. "abc" leaves the box as "abc" and RRsW as
                                                ' 0, which becomes 21 after reading.
                                                Konfig.RRWert.Text = .Value
                                                RRsW = Val(.Value)
                                            Case "NoAbbandone"
                                                If .Value = "ON" Then
                                                    Konfig.NoAbbandone.Checked = True

                                                Else
                                                    Konfig.NoAbbandone.Checked = False

                                                End If
                                            ' Speeddial shows or hides the Speed control along
                                            ' with its checkbox.
                                            Case "Speeddial"
                                                If .Value = "ON" Then
                                                    Konfig.Speeddial.Checked = True
                                                    Speed.Visible = True

                                                Else
                                                    Konfig.Speeddial.Checked = False
                                                    Speed.Visible = False
                                                End If
                                            Case "SpeedPath"
                                                If .Value = "" Then

                                                    ' An empty path defaults to a fixed subfolder of the
                                                    ' user's roaming application data folder.
                                                    Konfig.SpeedPath.Text = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\pelvovo\telbeZa\"

                                                Else

                                                    ' A non-empty path is used unchanged. No trailing
                                                    ' backslash is added, while the default ends in one.
                                                    Konfig.SpeedPath.Text = .Value

                                                End If


                                            ' PublicSD, SDforeground, ShowWRtimer, ExtWupTime and
                                            ' StayOFFline only set their checkboxes in this
                                            ' method.
                                            Case "PublicSD"
                                                If .Value = "ON" Then
                                                    Konfig.PublicSD.Checked = True

                                                Else
                                                    Konfig.PublicSD.Checked = False

                                                End If
                                            Case "SDforeground"
                                                If .Value = "ON" Then
                                                    Konfig.SDforeground.Checked = True

                                                Else
                                                    Konfig.SDforeground.Checked = False

                                                End If

                                            Case "ShowWRtimer"
                                                If .Value = "ON" Then
                                                    Konfig.ShowWRtimer.Checked = True

                                                Else
                                                    Konfig.ShowWRtimer.Checked = False

                                                End If

                                            Case "ExtWupTime"
                                                If .Value = "ON" Then
                                                    Konfig.ExtWupTime.Checked = True


                                                Else
                                                    Konfig.ExtWupTime.Checked = False


                                                End If

                                            Case "StayOFFline"
                                                If .Value = "ON" Then
                                                    Konfig.StayOFFline.Checked = True
                                                Else
                                                    Konfig.StayOFFline.Checked = False
                                                End If

                                            ' MyURL fills the Help_Url box.
                                            Case "MyURL"
                                                Konfig.Help_Url.Text = .Value


                                            ' Braille shows or hides the miBraille control along
                                            ' with its checkbox.
                                            Case "Braille"
                                                If .Value = "ON" Then

                                                    Konfig.Braille.Checked = True

                                                    miBraille.Visible = True


                                                Else
                                                    Konfig.Braille.Checked = False
                                                    miBraille.Visible = False

                                                End If

                                            ' SetupT2S sets T2S along with its checkbox.
                                            Case "SetupT2S"
                                                If .Value = "ON" Then
                                                    Konfig.SetupT2S.Checked = True

                                                    T2S = True
                                                Else
                                                    Konfig.SetupT2S.Checked = False

                                                    T2S = False
                                                End If

                                            Case "SignSynch"
                                                Konfig.SignSynch.Text = .Value
                                                ' Len counts spaces, so a single space still counts
                                                ' as one character, shows the label and widens the
                                                ' window by 50.
                                                pchke = Len(.Value)

                                                If pchke > 0 Then
                                                    Braille.SynchLabel.Text = .Value
                                                    ' The window width is the line's width plus 5, plus
                                                    ' 50 for each character of the sync text. For
                                                    ' example, a line width of 800 and a 3-character
                                                    ' text give 955.
                                                    Braille.Width = Braille.TBRline.Width + 5 + (pchke * 50)

                                                    Braille.SynchLabel.Visible = True

                                                Else

                                                    Braille.SynchLabel.Visible = False
                                                    ' An empty value hides the label and applies a fixed
                                                    ' width instead of the computed one.
                                                    Braille.Width = 951 ' neue Größe
                                                End If

                                            Case "CursorBrail"

                                                ' Myk shows the raw key name exactly as stored,
                                                ' before any trimming or mapping.
                                                Konfig.Myk.Text = .Value
                                                ' Any non-blank value turns the cursor feature on,
                                                ' even a value not in the list below, which leaves
                                                ' myHK at 99.
                                                If LTrim(RTrim(.Value)) = "" Then
                                                    CursorBrail = False
                                                Else
                                                    CursorBrail = True
                                                End If
                                                ' The stored key name is mapped to a code. The match
                                                ' is exact and case-sensitive, and any other text
                                                ' gives 99.
                                                myHK = 99
                                                Select Case .Value
                                                    Case "CTRL"
                                                        myHK = 1
                                                    Case "ALT"
                                                        myHK = 5
                                                    Case "CTRL+Space"
                                                        myHK = 3
                                                    Case "ALT+Space"
                                                        myHK = 7
                                                    Case "CTRL+Shift"
                                                        myHK = 4
                                                    Case "ALT+Shift"
                                                        myHK = 8
                                                    Case "CTRL+Backspace"
                                                        myHK = 2
                                                    Case "ALT+Backspace"
                                                        myHK = 6
                                                    Case "CTRL+TAB"
                                                        myHK = 9
                                                    Case Else
                                                        myHK = 99
                                                End Select

                                            ' WQFrame sets ShowFrame along with its checkbox.
                                            Case "WQFrame"
                                                If .Value = "ON" Then
                                                    Konfig.WQFrame.Checked = True
                                                    ShowFrame = True

                                                Else
                                                    Konfig.WQFrame.Checked = False
                                                    ShowFrame = False
                                                End If

                                            ' NoTS sets NoTimestamp along with its checkbox.
                                            Case "NoTS"
                                                If .Value = "ON" Then
                                                    Konfig.NoTS.Checked = True
                                                    NoTimestamp = True

                                                Else
                                                    Konfig.NoTS.Checked = False
                                                    NoTimestamp = False
                                                End If

                                            Case "idle_Forecolor"
                                                ' The colour strings are stored unchecked. An absent
                                                ' attribute leaves the variable as it was, and only
                                                ' an empty one is replaced by a default after
                                                ' reading.
                                                idle_forecolor = .Value


                                            Case "busy_Forecolor"
                                                busy_forecolor = .Value
                                            Case "ring_Forecolor"
                                                ring_forecolor = .Value
                                            Case "pres_Forecolor"
                                                pres_forecolor = .Value
                                            Case "group_Forecolor"
                                                group_forecolor = .Value
                                            Case "idle_BGD"
                                                idle_BGD = .Value

                                            ' The Agents control's visibility is the opposite of
                                            ' the flag: "ON" hides it, and any other value shows
                                            ' it.
                                            Case "HideAgents"
                                                If .Value = "ON" Then
                                                    Konfig.HideAgents.Checked = True
                                                    HideAgents = True
                                                    Agents.Visible = False
                                                Else
                                                    Konfig.HideAgents.Checked = False
                                                    HideAgents = False
                                                    Agents.Visible = True
                                                End If
                                            ' NoteLab sets myNotesON along with its checkbox.
                                            Case "NoteLab"

                                                If .Value = "ON" Then
                                                    Konfig.NoteLab.Checked = True
                                                    myNotesON = True
                                                Else
                                                    Konfig.NoteLab.Checked = False
                                                    myNotesON = False
                                                End If

                                        End Select
                                    End While


                                End If

                            ' These attributes configure the two queues. After reading, ENCmyWQ
                            ' and ENC2WQ decide whether the automatic second-queue switch is shown
                            ' at all.
                            Case "SndWQ"
                                If .AttributeCount > 0 Then
                                    While .MoveToNextAttribute()
                                        Select Case .Name


                                            Case "Hide2WQ"
                                                If .Value = "ON" Then
                                                    Konfig.Hide2WQ.Checked = True

                                                Else
                                                    Konfig.Hide2WQ.Checked = False


                                                End If

                                            Case "Hide2Avatar"
                                                If .Value = "ON" Then
                                                    Konfig.Hide2Avatar.Checked = True

                                                Else
                                                    Konfig.Hide2Avatar.Checked = False


                                                End If

                                            Case "Hide2AGNT"
                                                If .Value = "ON" Then
                                                    Konfig.Hide2AGNT.Checked = True

                                                Else
                                                    Konfig.Hide2AGNT.Checked = False


                                                End If

                                            ' The attribute EneablEmyWQ maps to the ENCmyWQ box.
                                            ' If both ENC boxes end up unchecked, AutoWQ2 is
                                            ' hidden at the end.
                                            Case "EneablEmyWQ"
                                                If .Value = "ON" Then
                                                    Konfig.ENCmyWQ.Checked = True


                                                Else
                                                    Konfig.ENCmyWQ.Checked = False


                                                End If

                                            Case "EneablE2WQ"
                                                If .Value = "ON" Then
                                                    Konfig.ENC2WQ.Checked = True


                                                Else
                                                    Konfig.ENC2WQ.Checked = False


                                                End If
                                            ' "ON" checks PriomyWQ, and any other value checks
                                            ' Prio2WQ, so the attribute chooses between the two
                                            ' boxes.
                                            Case "ZWQPrio"

                                                If .Value = "ON" Then
                                                    Konfig.PriomyWQ.Checked = True


                                                Else
                                                    Konfig.Prio2WQ.Checked = True


                                                End If

                                            Case "NrCallsmyWQ"

                                                ' Val gives 0 when there are no digits, and "7" is
                                                ' shown as "07". The slider assignment throws if the
                                                ' number lies outside the TrackBar's Minimum to
                                                ' Maximum range.
                                                Konfig.NCmyWQ.Text = Val(.Value).ToString("00")
                                                ' For "7", NCmyWQ shows "07" and SlidmyWQ is set to
                                                ' 7.
                                                Konfig.SlidmyWQ.Value = Val(.Value)

                                            Case "NrCalls2WQ"


                                                ' The same rules apply as for the first queue: the
                                                ' text is shown with two digits, and the value must
                                                ' fit the slider's range.
                                                Konfig.NC2WQ.Text = Val(.Value).ToString("00")
                                                Konfig.Slid2WQ.Value = Val(.Value)

                                            ' DynAGNT takes Val of the box text, so "3" gives 3,
                                            ' and an empty or non-numeric value gives 0.
                                            ' DynaAgent2 follows the same rule.
                                            Case "DynaAgent"
                                                Konfig.DynaAgent.Text = .Value
                                                DynAGNT = Val(Konfig.DynaAgent.Text)

                                            Case "DynaAgent2"
                                                Konfig.DynaAgent2.Text = .Value
                                                DynAGNT2 = Val(Konfig.DynaAgent2.Text)

                                        End Select
                                    End While


                                End If

                            ' These attributes fill the launch path and options. After reading,
                            ' the ShowmyPBX box set by ShApp decides whether MyPBXstart is
                            ' visible.
                            Case "Louncher"
                                If .AttributeCount > 0 Then
                                    While .MoveToNextAttribute()
                                        Select Case .Name


                                            Case "AppPfad"
                                                Konfig.PathmyPBX.Text = .Value
                                            Case "AddCN"
                                                If .Value = "ON" Then
                                                    Konfig.AddCN.Checked = True
                                                Else
                                                    Konfig.AddCN.Checked = False

                                                End If

                                            Case "ShApp"
                                                If .Value = "ON" Then
                                                    Konfig.ShowmyPBX.Checked = True

                                                Else
                                                    Konfig.ShowmyPBX.Checked = False

                                                End If

                                            ' When on, AutoLounch both shows and checks AutoML;
                                            ' otherwise it hides and unchecks it.
                                            Case "AutoLounch"
                                                If .Value = "ON" Then
                                                    Konfig.AutoLaunch.Checked = True
                                                    AutoML.Visible = True
                                                    AutoML.Checked = True

                                                Else
                                                    Konfig.AutoLaunch.Checked = False
                                                    AutoML.Visible = False
                                                    AutoML.Checked = False

                                                End If

                                            Case "LaunDBG"
                                                If .Value = "ON" Then
                                                    Konfig.LaunDBG.Checked = True

                                                Else
                                                    Konfig.LaunDBG.Checked = False


                                                End If

                                            Case "BlockMC"
                                                If .Value = "ON" Then
                                                    Konfig.BlockMC.Checked = True

                                                Else
                                                    Konfig.BlockMC.Checked = False

                                                End If

                                            Case "AddasArgument"
                                                If .Value = "ON" Then
                                                    Konfig.AddasArgument.Checked = True

                                                Else
                                                    Konfig.AddasArgument.Checked = False

                                                End If
                                            Case "Addinstring"
                                                If .Value = "ON" Then
                                                    Konfig.Addinstring.Checked = True

                                                Else
                                                    Konfig.Addinstring.Checked = False

                                                End If
                                            Case "Instring"
                                                Konfig.Instring.Text = .Value
                                            ' PhonePW is placed in its box as stored, without the
                                            ' AESent step used for Password.
                                            Case "PhonePW"
                                                Konfig.PhonePW.Text = .Value
                                            Case "WriteLouncheFile"
                                                If .Value = "ON" Then
                                                    Konfig.WriteLouncheFile.Checked = True

                                                Else
                                                    Konfig.WriteLouncheFile.Checked = False

                                                End If
                                            ' OutConn and OutbConn each set their own trigger
                                            ' flag, OutTrig or OutbTrig, together with the
                                            ' checkbox.
                                            Case "OutConn"
                                                If .Value = "ON" Then
                                                    Konfig.OutConn.Checked = True
                                                    OutTrig = True

                                                Else
                                                    Konfig.OutConn.Checked = False
                                                    OutTrig = False

                                                End If
                                            Case "OutbConn"
                                                If .Value = "ON" Then
                                                    Konfig.OutbConn.Checked = True
                                                    OutbTrig = True

                                                Else
                                                    Konfig.OutbConn.Checked = False
                                                    OutbTrig = False

                                                End If

                                        End Select
                                    End While


                                End If
                            ' MMgrab sets mediaGrab with its checkbox, and the four trigger boxes
                            ' take their text as written.
                            Case "Multimedia"

                                If .AttributeCount > 0 Then
                                    While .MoveToNextAttribute()
                                        Select Case .Name


                                            Case "MMgrab"
                                                If .Value = "ON" Then
                                                    Konfig.MMgrab.Checked = True
                                                    mediaGrab = True
                                                Else
                                                    Konfig.MMgrab.Checked = False
                                                    mediaGrab = False
                                                End If

                                            Case "Triggerbox1"
                                                Konfig.Triggerbox1.Text = .Value

                                            Case "Triggerbox2"
                                                Konfig.Triggerbox2.Text = .Value

                                            Case "Triggerbox3"
                                                Konfig.Triggerbox3.Text = .Value

                                            Case "Triggerbox4"
                                                Konfig.Triggerbox4.Text = .Value


                                        End Select
                                    End While


                                End If


                        End Select
                End Select
            End While
            ' The reader is closed once the last node has been read, before any defaults are
            ' derived from the loaded values.
            .Close()

        End With
        ' Val returns 0 when "RRSchW" is missing or not numeric, and 21 is then used.
        If RRsW = 0 Then
            RRsW = 21
        End If
        ' MyPBXstart follows the ShowmyPBX box after reading. Its state reflects the file's ShApp
        ' value, or the box's earlier state if that attribute is absent.
        If Konfig.ShowmyPBX.Checked Then
            MyPBXstart.Visible = True
        Else
            MyPBXstart.Visible = False
        End If

        ' Master mode and iQMMaster are reset on every load. Nothing below shows iQMMaster again,
        ' and MasterBetrieb turns True only through the test that follows.
        MasterBetrieb = False
        iQMMaster.Visible = False
        If Konfig.MiSSIPadr.Text <> "" And Konfig.MiSSPort.Text <> "" Then
            ' Master mode needs both the master address and port to be filled, with at least one
            ' of them differing from the primary server. For example, the same address with port
            ' 8001 against 8000 turns it on.
            If Konfig.MiSSIPadr.Text <> Konfig.iSSIPadr.Text Or Konfig.MiSSPort.Text <> Konfig.iSSPort.Text Then
                MasterBetrieb = True
            End If
        End If

        ' These locals serve the resource scans. CNTinSprache is first a search position and later
        ' the loop counter over XAGN rows, Suchtext holds the entry name, and tform holds its
        ' value text.
        Dim CNTinSprache As Integer
        Dim Suchtext As String
        Dim tform As String

        Dim Tempt As String
        Dim anint As Integer
        ' XAGN holds each "me.xag" name in column 0 and its text in column 1. Column 1 starts as
        ' English and may be replaced by the chosen language.
        Dim XAGN(100, 1) As String
        Dim maxZel As Integer

        ' The key list is always built from the English resource. A key that exists only in
        ' another language's resource is never applied.
        Tempt = My.Resources.Resources_en

        ' XAGN rows start at 1, and maxZel always ends one past the last filled row. With 30
        ' matching keys it ends at 31. XAGN has rows 0 to 100, so the English resource may hold at
        ' most 100 keys starting with "me.xag".
        maxZel = 1
        ' Each pass cuts Tempt just past the next `<data name="`. It then takes the name up to the
        ' closing quote, and the text between `<value>` and the next `</`. Every pass must find
        ' all three markers, because a missing quote or `</` gives Mid a negative length. The loop
        ' body runs at least once, so the resource needs at least one entry.
        Do
            ' InStr is 1-based. If the marker starts at position 40, the name begins at 52,
            ' because the marker has 12 characters. Mid keeps at most 50000 characters from there.
            CNTinSprache = InStr(Tempt, "<data name=""")
            Tempt = Mid(Tempt, CNTinSprache + 12, 50000)
            CNTinSprache = InStr(Tempt, """")
            Suchtext = Mid(Tempt, 1, CNTinSprache - 1)


            CNTinSprache = InStr(Tempt, "<value>")
            ' `<value>` has 7 characters, so the value starts right after the tag. For a value
            ' "Setup", tform becomes "Setup" once `</` is found.
            Tempt = Mid(Tempt, CNTinSprache + 7, 50000)

            ' The first `</` after the value start ends it, so the value text can never contain
            ' `</` itself.
            CNTinSprache = InStr(Tempt, "</")
            tform = Mid(Tempt, 1, CNTinSprache - 1)
            ' The prefix test covers the first 6 characters of the name. Entries with other names
            ' are still parsed but are not stored.
            If Mid(Suchtext, 1, 6) = "me.xag" Then
                XAGN(maxZel, 0) = Suchtext
                XAGN(maxZel, 1) = tform
                maxZel = maxZel + 1

            End If

        Loop Until InStr(Tempt, "<data name=") = 0
        ' MeineSrache is the column used in Presence: 0 English, 1 German, 2 French, 3 Italian.
        ' That is why Italiano gets 3 and Francais gets 2. An unlisted language falls back to the
        ' English texts but leaves MeineSrache at its previous value.
        Select Case Konfig.Sprache.Text
            Case "English"
                Tempt = My.Resources.Resources_en
                MeineSrache = 0
            Case "Deutsch"
                Tempt = My.Resources.Resources_de
                MeineSrache = 1
            Case "Italiano"
                Tempt = My.Resources.Resources_it
                MeineSrache = 3
            Case "Francais"
                Tempt = My.Resources.Resources_fr
                MeineSrache = 2
            ' Any other stored text, including an empty one, loads the English resource. Tempt
            ' then equals it, so the second scan below is skipped.
            Case Else
                Tempt = My.Resources.Resources_en

        End Select
        anint = 1
        ' There is one row per presence token. The token sits in column 0, and the display texts
        ' sit in columns 1 to 3, numbered as in MeineSrache. In the Italian column, "Pranzo"
        ' appears in rows 3 and 12 and "Presentazione" in rows 16 and 19. So Italian display text
        ' does not map back to a single token.
        Presence(0, 0) = "available"
        Presence(0, 1) = "Anwesend"
        Presence(0, 2) = "Disponible"
        Presence(0, 3) = "Disponibile"
        Presence(1, 0) = "away"
        Presence(1, 1) = "Abwesend"
        Presence(1, 2) = "Absent"
        Presence(1, 3) = "Assente"
        Presence(2, 0) = "busy"
        Presence(2, 1) = "Beschäftigt"
        Presence(2, 2) = "Occupé"
        Presence(2, 3) = "Occupato"
        Presence(3, 0) = "lunch"
        Presence(3, 1) = "Mittagessen"
        Presence(3, 2) = "Déjeuner"
        Presence(3, 3) = "Pranzo"
        Presence(4, 0) = "vacation"
        Presence(4, 1) = "Urlaub"
        Presence(4, 2) = "Vacances"
        Presence(4, 3) = "Vacanza"
        Presence(5, 0) = "dnd"
        Presence(5, 1) = "Nicht stören"
        Presence(5, 2) = "Ne pas déranger"
        Presence(5, 3) = "Non disturbare"
        Presence(6, 0) = "appointment"
        Presence(6, 1) = "Termin"
        Presence(6, 2) = "Rendez-vous"
        Presence(6, 3) = "Appuntamento"
        Presence(7, 0) = "breakfast"
        Presence(7, 1) = "Frühstück"
        Presence(7, 2) = "Petit déjeuner"
        Presence(7, 3) = "Colazione"
        Presence(8, 0) = "dinner"
        Presence(8, 1) = "Abendessen"
        Presence(8, 2) = "Dîner"
        Presence(8, 3) = "Cena"
        Presence(9, 0) = "holiday"
        Presence(9, 1) = "Feiertage"
        Presence(9, 2) = "Jours Fériés"
        Presence(9, 3) = "Ferie"
        Presence(10, 0) = "in-transit"
        Presence(10, 1) = "Im Transit"
        Presence(10, 2) = "En transit"
        Presence(10, 3) = "In transito"
        Presence(11, 0) = "looking-for-work"
        Presence(11, 1) = "Arbeitsuchend"
        Presence(11, 2) = "Chercheur d'emploi"
        Presence(11, 3) = "Ricerca di lavoro"
        Presence(12, 0) = "meal"
        Presence(12, 1) = "Mahlzeit"
        Presence(12, 2) = "Repas"
        Presence(12, 3) = "Pranzo"
        Presence(13, 0) = "meeting"
        Presence(13, 1) = "Besprechung"
        Presence(13, 2) = "Réunion"
        Presence(13, 3) = "Riunione"
        Presence(14, 0) = "on-the-phone"
        Presence(14, 1) = "Am telefono"
        Presence(14, 2) = "Au téléphone"
        Presence(14, 3) = "Al telefono"
        Presence(15, 0) = "other"
        Presence(15, 1) = "Andere"
        Presence(15, 2) = "Autres"
        Presence(15, 3) = "Altri"
        Presence(16, 0) = "performance"
        Presence(16, 1) = "Vorführung"
        Presence(16, 2) = "Performance"
        Presence(16, 3) = "Presentazione"
        Presence(17, 0) = "permanent-absence"
        Presence(17, 1) = "Dauerh.Abwesend"
        Presence(17, 2) = "Absence permanente"
        Presence(17, 3) = "Assenza permanente"
        Presence(18, 0) = "playing"
        Presence(18, 1) = "Spielend"
        Presence(18, 2) = "Playing"
        Presence(18, 3) = "Playing"
        Presence(19, 0) = "presentation"
        Presence(19, 1) = "Präsentation"
        Presence(19, 2) = "Présentation"
        Presence(19, 3) = "Presentazione"
        Presence(20, 0) = "shopping"
        Presence(20, 1) = "Einkaufen"
        Presence(20, 2) = "Shopping"
        Presence(20, 3) = "Shopping"
        Presence(21, 0) = "sleeping"
        Presence(21, 1) = "Schlafend"
        Presence(21, 2) = "En train de dormir"
        ' The Italian text of this row starts with a tab character, so it differs from a plain "A
        ' riposo".
        Presence(21, 3) = vbTab & "A riposo"
        Presence(22, 0) = "spectator"
        Presence(22, 1) = "Zuschauer"
        Presence(22, 2) = "Spectateur"
        Presence(22, 3) = "Spettatore"
        Presence(23, 0) = "steering"
        Presence(23, 1) = "Steuernd"
        Presence(23, 2) = "Contrôle"
        Presence(23, 3) = "Conduce"
        Presence(24, 0) = "travel"
        Presence(24, 1) = "Reise"
        Presence(24, 2) = "En voyage"
        Presence(24, 3) = "Viaggio"
        Presence(25, 0) = "tv"
        Presence(25, 1) = "TV"
        Presence(25, 2) = "TV"
        Presence(25, 3) = "TV"
        Presence(26, 0) = "unknown"
        Presence(26, 1) = "unbekannt"
        Presence(26, 2) = "Inconnu"
        Presence(26, 3) = "Sconosciuto"
        Presence(27, 0) = "working"
        Presence(27, 1) = "Arbeitend"
        Presence(27, 2) = "Travaille"
        Presence(27, 3) = "Attivo"
        Presence(28, 0) = "worship"
        Presence(28, 1) = "Gottesdienst"
        Presence(28, 2) = "Service religieux"
        Presence(28, 3) = "Funzione religiosa"


        ' For English, XAGN already holds the final texts, so the second scan runs only for the
        ' other languages. Keys that the translation lacks keep their English text.
        If Tempt <> My.Resources.Resources_en Then
            Do
                ' These parsing steps repeat the first scan on the chosen language's resource.
                ' Here the names are matched against XAGN instead of being filtered by prefix.
                CNTinSprache = InStr(Tempt, "<data name=""")
                Tempt = Mid(Tempt, CNTinSprache + 12, 50000)
                CNTinSprache = InStr(Tempt, """")
                Suchtext = Mid(Tempt, 1, CNTinSprache - 1)


                CNTinSprache = InStr(Tempt, "<value>")
                Tempt = Mid(Tempt, CNTinSprache + 7, 50000)

                CNTinSprache = InStr(Tempt, "</")
                tform = Mid(Tempt, 1, CNTinSprache - 1)

                ' Every XAGN row is compared, so a name listed twice in the English resource
                ' receives the translation in both rows.
                For anint = 1 To maxZel
                    ' A translated name that matches no stored key is parsed and discarded.
                    If Suchtext = XAGN(anint, 0) Then

                        ' Every "&apos;" entity is replaced by character code 180. After each
                        ' replacement, only the first 500 characters following it are kept.
                        Do
                            If InStr(tform, "&apos;") > 0 Then
                                ' For "don&apos;t", InStr finds position 4. The text becomes
                                ' "don", then Chr(180), then Mid from 10, which is "t".
                                tform = Mid(tform, 1, InStr(tform, "&apos;") - 1) & Chr(180) & Mid(tform, InStr(tform, "&apos;") + 6, 500)
                            End If
                        Loop Until InStr(tform, "&apos;") = 0

                        ' Only the matching row's text is replaced. Rows whose names never appear
                        ' in the translation keep the English text from the first scan.
                        XAGN(anint, 1) = tform
                    End If
                Next

            Loop Until InStr(Tempt, "<data name=") = 0
        End If
        ' spracheLaden runs once XAGN holds the final texts and before any of them are applied to
        ' this form.
        DashBoard.spracheLaden()
        Dim Ac1 As String
        Dim Ac2 As String
        Dim Ac3 As String
        Dim Ac4 As String

        ' Ac1 to Ac4 start empty on every call and collect pieces of tooltips while the entries
        ' are applied. Ac2 and Ac3 are combined with other texts after the loop.
        Ac1 = ""
        Ac2 = ""
        Ac3 = ""
        Ac4 = ""

        Dim ress As String
        Dim obj1 As Boolean
        Dim obj2 As Boolean
        Dim NoTT As String

        ' Each "me.xag" entry is applied according to the shape of its key. The 10th character
        ' picks the target: "1" is this form, "2" is the dashboard, and anything else is the
        ' controls inside BCconf. The text from the 12th character on is the English text the
        ' entry replaces. The loop runs to maxZel inclusive, which is one past the last stored
        ' row, so the last pass sees an empty row.
        For CNTinSprache = 1 To maxZel


            ' obj1 and obj2 test the same character, so at most one of them is True for a given
            ' entry.
            If Mid(XAGN(CNTinSprache, 0), 10, 1) = "1" Then
                obj1 = True
            Else
                obj1 = False
            End If
            ' For example, a key with "2" as its 10th character and "ready" from the 12th takes
            ' the dashboard branch below and sets DAGLr. It also passes through the first Select,
            ' which has no "ready" case.
            If Mid(XAGN(CNTinSprache, 0), 10, 1) = "2" Then
                obj2 = True
            Else
                obj2 = False
            End If

            ress = ""
            ress = XAGN(CNTinSprache, 1)
            ' This is the text from the 12th character on, up to 100 characters. It is the English
            ' text that labels and controls are matched against.
            InString = Mid(XAGN(CNTinSprache, 0), 12, 100)
            ' In VB, comparing a String with Nothing is also true for "". So both the empty row
            ' past maxZel and an empty resource value leave ress as "".
            If ress = Nothing Then ress = ""

            ' This Select runs for every entry, whatever its target digit. An entry whose text is
            ' "agents" therefore updates Agents here and also LD8 or DAG in the branch below.
            Select Case InString
                Case "setup"
                    Setup.Text = ress
                Case "abandoned"
                    LostCalls.Text = ress
                    ' RRliste's heading is copied from LostCalls after the new text is set, so
                    ' both show the same translation.
                    RRliste.Ueberschrift.Text = LostCalls.Text

                Case "agents"
                    Agents.Text = ress
                    Agenten.Ueberschrift.Text = Agents.Text
                    ' The same "agents" text also becomes the tooltip of Label87 and Label10.
                    ToolTip1.SetToolTip(Label87, ress)
                    ToolTip1.SetToolTip(Label10, ress)

                ' AutoPto's tooltip uses Ac1 as it has been built so far. The "off" and "on"
                ' entries must come before "act. control" in the resource to appear in it. For
                ' example, "Off" and then "On" give Ac1 = "Off/ On".
                Case "act. control"
                    ToolTip1.SetToolTip(AutoPto, ress & " " & Ac1)
                    Label3.Text = ress
                Case "off"
                    ' "off" restarts Ac1, while "on" appends to it. An "on" entry that comes
                    ' before "off" is lost when "off" arrives.
                    Ac1 = ress & "/"
                Case "on"
                    Ac1 = Ac1 & " " & ress
                Case "TTT2ndWQ"
                    ' Ac2 keeps the text up to and including the first colon, plus a space. If
                    ' there is no colon, InStr gives 0 and Ac2 becomes " ".
                    Ac2 = Mid(ress, 1, InStr(ress, ":")) & " "
                Case "Name"
                    ' Ac3 is used after the loop as the second part of the SWSource tooltip.
                    Ac3 = ress
                Case "manual"
                    Ac4 = ress
                Case "seconds"
                    ' The fixed text "/reset" is appended to the translation, so the English entry
                    ' gives the tooltip "seconds/reset".
                    ToolTip1.SetToolTip(WrapupCNT, ress & "/reset")
                Case "pause"
                    ' WarpLabel.Text is read as it stands at this point. It changes only when the
                    ' dashboard's "wrap-up" entry is applied, so the order of the two entries
                    ' decides which text appears.
                    ToolTip1.SetToolTip(NachbeAUS, WarpLabel.Text & " " & ress)
                Case "abandoned calls!"
                    ToolTip1.SetToolTip(LCA01, ress)
                Case "waiting"
                    ToolTip1.SetToolTip(LTC01, ress)

            End Select
            ' Tooltip keys contain "TTT", and the text from the 12th character names the control.
            ' One entry can set both a label above and a tooltip here.
            If InStr(XAGN(CNTinSprache, 0), "TTT") > 0 Then
                ' NoTT starts at the same 12th character as InString and differs only in being cut
                ' at 99 characters, so for short names the two are equal.
                NoTT = Mid(XAGN(CNTinSprache, 0), 12, 99)
                Select Case NoTT
                    Case "Konfig"
                        ToolTip1.SetToolTip(GoKonfig, ress)
                    Case "2ndWQ"
                    Case "StatChange"
                        ToolTip1.SetToolTip(StatChange, ress)
                    Case "PBXStatus"
                        ToolTip1.SetToolTip(PBXStatus, ress)
                    Case "ServerStat"
                        ToolTip1.SetToolTip(ServerStat, ress)
                    Case "AgntStat"
                        ' Both "AgntStat" and "SeeAgent" set Agents.ToolTipText, and whichever
                        ' entry comes later in the resource wins.
                        Agents.ToolTipText = ress
                    Case "SeeWQ"
                        WQ.ToolTipText = ress
                        ToolTip1.SetToolTip(LCW01, ress)
                        ToolTip1.SetToolTip(LCW02, ress)

                    Case "Recall"
                        LostCalls.ToolTipText = ress
                        ToolTip1.SetToolTip(AbList2, ress)

                    Case "SeeAgent"
                        Agents.ToolTipText = ress
                        ToolTip1.SetToolTip(LAG03, ress)
                        ToolTip1.SetToolTip(LAG02, ress)
                    Case "MinWin"
                        ToolTip1.SetToolTip(Button1, ress)


                End Select

            End If
            If obj1 = True Then
                Select Case InString
                    ' These cases compare against the labels' current text. A label is only
                    ' translated while it still shows the English text. Once replaced, a later
                    ' entry with the same English text no longer matches it.
                    Case Label15.Text
                        Label15.Text = ress
                    Case Label17.Text
                        Label17.Text = ress
                        ' The Tag receives a longer form only when the translation is exactly
                        ' "chiam.". For any other text, Label17.Tag keeps its previous value.
                        If ress = "chiam." Then
                            Label17.Tag = "chiamate"
                        End If
                    Case Label19.Text
                        Label19.Text = ress
                    Case Label87.Text
                        Label87.Text = ress
                    ' Select Case takes the first matching case. If one of the labels above
                    ' currently shows the same text as a literal below, only that label changes
                    ' and the LD control is left alone.
                    Case "ringing"
                        LD1.Text = ress
                    Case "busy"
                        LD1.Tag = ress
                    Case "YES"
                        LD2.Text = ress
                    Case "NO"
                        LD2.Tag = ress
                    Case "IDLE"
                        LD3.Text = ress
                    Case "off"
                        LD3.Tag = ress
                    Case "Ext."
                        LD5.Text = ress
                    Case "Name"
                        LD5.Tag = ress
                    Case "status"
                        LD6.Text = ress
                    Case "Presence"
                        LD6.Tag = ress
                    Case "logged"
                        LD4.Text = ress
                        ' Label10 also gets the "logged" text. After the loop it is copied to
                        ' LabLogged and used in the GR02 tooltip.
                        Label10.Text = ress
                    Case "transfer from"
                        LD4.Tag = ress
                    Case "Caller"
                        LD7.Text = ress
                    Case "Called"
                        LD7.Tag = ress
                    Case "agents"
                        LD8.Text = ress
                    Case "Recalled"
                        LD8.Tag = ress
                    Case "calls"
                        LD9.Text = ress

                End Select
                ' Only direct children of the form are searched. Controls inside containers keep
                ' their text unless they are handled above.
                For Each mb In Me.Controls
                    ' Only Labels, Buttons and GroupBoxes are compared, and the whole text must
                    ' match, so "calls" does not match "calls:".
                    If TypeOf mb Is Label Or TypeOf mb Is Button Or TypeOf mb Is GroupBox Then
                        If mb.Text = InString Then
                            mb.Text = ress
                        End If

                    End If
                Next
            ElseIf obj2 = True Then
                ' These are copied on every dashboard entry. The dashboard therefore gets whatever
                ' Label15 and Label17 hold at that point in the scan, which depends on where their
                ' own entries sit in the resource.
                DashBoard.DWT.Text = Label15.Text
                DashBoard.DCA.Text = Label17.Text
                DashBoard.DCALc.Text = Label17.Text
                Select Case InString
                    Case "threshold overflow!"
                        ' One text is placed on both threshold labels and on the SWmissCalls
                        ' tooltip. DCAthov is read again after the loop for the WarnNoAnsw
                        ' tooltip.
                        DashBoard.DCAthov.Text = ress
                        DashBoard.DWTthov.Text = ress
                        ToolTip1.SetToolTip(SWmissCalls, ress)

                    Case "abandoned calls!"
                        DashBoard.DCAab.Text = ress
                    Case "seconds"
                        DashBoard.DWTLt.Text = ress
                    Case "seconds expected delay"
                        DashBoard.DWTLed.Text = ress
                    Case "agents"
                        DashBoard.DAG.Text = ress
                    Case "ready"
                        DashBoard.DAGLr.Text = ress
                    Case "unserved calls and unlogged agents!"
                        DashBoard.DAGuc.Text = ress
                    Case "logout"
                        DashBoard.DAGLl.Text = ress
                    Case "wrap-up"
                        DashBoard.DAGLp.Text = ress
                        ' The same text goes to WarpLabel, which the "pause" tooltip reads.
                        WarpLabel.Text = ress
                    Case "time"
                        DashBoard.Lab_W.Text = ress
                    Case "total calls today"
                        DashBoard.tct.Text = ress
                    Case "abandoned calls today"
                        DashBoard.tca.Text = ress
                    Case "waiting total"
                    Case "total"
                        DashBoard.Lab_T.Text = ress
                    Case "calls"
                        DashBoard.Lab_C.Text = ress
                    Case "abandoned"
                        DashBoard.Lab_A.Text = ress
                    Case "peak"
                        DashBoard.Lab_P.Text = ress
                    Case "average"
                        DashBoard.Lab_V.Text = ress
                    Case "actual hour"
                        DashBoard.AH01.Text = ress
                    Case "last hour"
                        DashBoard.AH03.Text = ress
                    Case "today"
                        DashBoard.AH07.Text = ress
                    Case "last day"
                        DashBoard.AH04.Text = ress
                    Case "actual month"
                        DashBoard.AH08.Text = ress
                    Case "last month"
                        DashBoard.AH05.Text = ress
                    Case "from reset"
                        DashBoard.AH02.Text = ress

                End Select

            Else
                If XAGN(CNTinSprache, 0) = "transfer from" Then
                    LD4.Tag = ress
                End If

                ' Only Labels and Buttons that are direct children of BCconf are searched.
                For Each mbi In BCconf.Controls
                    If TypeOf mbi Is Label Or TypeOf mbi Is Button Then
                        If mbi.Text = InString Then
                            mbi.Text = ress
                        End If
                    End If
                Next
            End If
            ' The pause label is not translated; it reads "Pause" in every language.
            PauseLabel.Text = "Pause"

        Next
        ' These run after the scan, so they combine the final translated texts. Ac2 is the prefix
        ' for the second-queue tooltips.
        ToolTip1.SetToolTip(LARZ, Label15.Text)
        ToolTip1.SetToolTip(LCW02, Ac2 & Label17.Text)
        ToolTip1.SetToolTip(GR02, Ac2 & Label10.Text)

        ' SecWQChange copies StatChange's tooltip as the "StatChange" entry left it, prefixed with
        ' Ac2. If StatChange has no tooltip, the result is Ac2 alone.
        ToolTip1.SetToolTip(SecWQChange, Ac2 & ToolTip1.GetToolTip(StatChange))
        ToolTip1.SetToolTip(AutoWQ2, Ac2 & "Auto/Man")
        ToolTip1.SetToolTip(SWSource, Ac2 & Ac3)
        ' The tooltip joins Label15's final text and the threshold text with ": ".
        ToolTip1.SetToolTip(WarnNoAnsw, Label15.Text & ": " & DashBoard.DCAthov.Text)


        ' TTbeschr is called for all eight AH labels after their translations. AH06 gets no text
        ' from the scan above.
        TTbeschr(DashBoard.AH01)
        TTbeschr(DashBoard.AH02)
        TTbeschr(DashBoard.AH03)
        TTbeschr(DashBoard.AH04)
        TTbeschr(DashBoard.AH05)
        TTbeschr(DashBoard.AH06)
        TTbeschr(DashBoard.AH07)
        TTbeschr(DashBoard.AH08)

        ' This overwrites any text Label87 received during the scan with the lower-case text of
        ' LD3.
        Label87.Text = LCase(LD3.Text)
        ' LabLogged copies Label10 as it stands after the scan, which is the "logged" translation
        ' if that entry was applied.
        DashBoard.LabLogged.Text = Label10.Text
        ' Loadflag is cleared here. The remaining steps (docking, queue switch, colours and
        ' dashboard visibility) therefore run with Loadflag already False.
        Loadflag = False
        ' FirstStart is set True on every call, not only the first.
        FirstStart = True

        APP.Visible = False
        ' The height is reset to 260 on every load, overriding any earlier size.
        Me.Height = 260
        ' The name is set only when neither a name nor a phone address was loaded. It becomes the
        ' computer name followed by the current date and time. MyPhoneIP keeps its earlier value
        ' if the file has no IpPhoneAdr.
        If Konfig.CN.Text = "" And MyPhoneIP = "" Then
            ' The computer name and the timestamp are joined without a separator, and the
            ' timestamp uses the current culture's format. A computer named PC7 gives "PC7"
            ' followed directly by the date text.
            Konfig.CN.Text = My.Computer.Name & Date.Now.ToString
        End If

        ' For German and Italian, fixed tooltips replace the ones set from the resources for the
        ' same controls. French (2) shares the Case Else weekday row with English.
        Select Case MeineSrache
            ' The German case also sets the DashBoard tooltips for ExitBut, Button1 and GoKonfig,
            ' which the Italian case does not.
            Case 1
                ToolTip1.SetToolTip(LCW01, "Anzahl Rufe in Warteschlange")
                ToolTip1.SetToolTip(AbList2, "Anzahl Rufe in der Liste der aufgegebenen Anrufe")

                ToolTip1.SetToolTip(LAG03, "Anzahl freier Agenten")
                ToolTip1.SetToolTip(LAG02, "Anzahl Agenten in der Gruppe")
                ToolTip1.SetToolTip(MyHelp, "Hilfe")
                ToolTip1.SetToolTip(ExitBut, "Beenden")
                DashBoard.ToolTip1.SetToolTip(ExitBut, "Beenden")
                ToolTip1.SetToolTip(Button1, "in die Taskleiste")
                DashBoard.ToolTip1.SetToolTip(Button1, "in die Taskleiste")
                ToolTip1.SetToolTip(GoKonfig, "Konfiguration (englisch, eventuell mit Passwort geschützt)")
                DashBoard.ToolTip1.SetToolTip(GoKonfig, "Konfiguration (englisch, eventuell mit Passwort geschützt)")
                ' WocheML holds weekday abbreviations padded with spaces so each one sits over its
                ' column. Keep the spacing when editing.
                DashBoard.WocheML = "              MO           DI           MI          DO           FR           SA           SO"

            Case 3
                ToolTip1.SetToolTip(LCW01, "Chiamate nella coda")
                ToolTip1.SetToolTip(AbList2, "Numero chiamate nella lista chiamate rinunciate")

                ToolTip1.SetToolTip(LAG03, "Numero Agenti liberi")
                ToolTip1.SetToolTip(LAG02, "Numero Agenti nel gruppo")
                ToolTip1.SetToolTip(MyHelp, "Aiuto")
                ToolTip1.SetToolTip(ExitBut, "Termina")
                ToolTip1.SetToolTip(Button1, "minimizza nella taskbar")
                ToolTip1.SetToolTip(GoKonfig, "Configurazione (in ingelse, eventualmente protetta da password)")
                DashBoard.WocheML = "              LU           MA           ME          GI           VE           SA           DO"

            ' Case Else covers 0 and 2, and also any earlier value that an unlisted language left
            ' in MeineSrache.
            Case Else
                DashBoard.WocheML = "              MO           TU           WE          TH           FR           SA           SU"

        End Select


        ' DockMyWin runs only after all controls are set and the height is fixed.
        If Konfig.Docking.Checked Then DockMyWin()
        ' Without either queue option, the automatic second-queue switch is hidden and forced off.
        ' Otherwise StartAuto chooses the initial state passed to A2wqS.
        If Konfig.ENCmyWQ.Checked = False And Konfig.ENC2WQ.Checked = False Then
            AutoWQ2.Visible = False
            ' Along with hiding the switch, its Tag is set to "1" and Auto2WQ is forced False.
            AutoWQ2.Tag = "1"
            Auto2WQ = False
        Else
            If Konfig.StartAuto.Checked = False Then
                ' A2wqS is called only when at least one queue option is checked, and the
                ' StartAuto checkbox becomes its argument.
                A2wqS(False)
            Else
                A2wqS(True)
            End If
        End If

        ' Missing colour attributes get fixed defaults. The strings are converted to Integer for
        ' Color.FromArgb, so a stored non-numeric value throws here.
        If idle_forecolor = "" Then idle_forecolor = "-1"
        If busy_forecolor = "" Then busy_forecolor = "-65536"
        If ring_forecolor = "" Then ring_forecolor = "-1677696"
        If pres_forecolor = "" Then pres_forecolor = "-16777216"
        If group_forecolor = "" Then group_forecolor = "-9868951"

        ' Each string is converted to Integer before FromArgb, which takes its 32 bits as the
        ' alpha, red, green and blue bytes. The colour goes both into the field and into the
        ' Konfig sample.
        idleColor = Color.FromArgb(idle_forecolor)
        Konfig.Sample_idle.ForeColor = idleColor
        busyColor = Color.FromArgb(busy_forecolor)
        Konfig.Sample_busy.ForeColor = busyColor
        ringColor = Color.FromArgb(ring_forecolor)
        Konfig.Sample_ring.ForeColor = ringColor
        presColor = Color.FromArgb(pres_forecolor)
        Konfig.Sample_pres.ForeColor = presColor
        groupColor = Color.FromArgb(group_forecolor)
        Konfig.Sample_group.ForeColor = groupColor
        ' A stored idle background is shown in the preview and taken by the agent list below.
        If idle_BGD <> "" Then
            ' idleBGD is converted only from a non-empty string. Otherwise it keeps its earlier
            ' value, which the agent list may still take below.
            idleBGD = Color.FromArgb(idle_BGD)
            Konfig.Idle_BGD.BackColor = idleBGD
        End If

        ' Dark mode takes the Dark box's back colour; otherwise the list uses idleBGD.
        If ColorAgent = True Then
            If Konfig.Dark.Checked = True Then
                Agenten.ListView1.BackColor = Konfig.Dark.BackColor
            Else
                Agenten.ListView1.BackColor = idleBGD
            End If
        End If
        AkTimer.Enabled = True
        Timer1.Enabled = True

        ' DumpCBR is shown when IVRJobs is checked, but it is not hidden here otherwise.
        If Konfig.IVRJobs.Checked = True Then DashBoard.DumpCBR.Visible = True

        ' Statistics or supervisor mode forces the dashboard on after the file is read, whatever
        ' the stored Dashboard attribute says.
        If Konfig.ShowStat.Checked = True Or Konfig.SupVis.Checked = True Then
            ' This forced state repeats the Dashboard ON branch: the checkbox, DashBoard and Dash
            ' are all set on or visible.
            Konfig.DashON.Checked = True
            DashBoard.Visible = True
            Dash.Visible = True

            ' As in that branch, the form is hidden unless ShowAV is checked. It is not shown
            ' again here when ShowAV is on.
            If Konfig.ShowAV.Checked = False Then
                Me.Hide()
            End If
        End If


    End Sub
End Class
