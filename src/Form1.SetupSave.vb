' Saves the settings shown on the Konfig form into an indented UTF-16 XML file under Pfad, then
' stores window positions in small text files. setup_speichern builds one Setup root with seven
' child elements, from Comunications to Multimedia, and each holds its settings as attributes.
' Check boxes are stored as "ON" or "OFF", text boxes as their text, and a few values are passed
' through AESver first. After the XML is closed, it records the BCconf position and calls
' setup_lesen. MePosSpeichern stores this form's own position the same way. Both methods catch
' exceptions and append a line to telbeZas_Event_Log.txt instead of rethrowing.
Imports System.Xml
Imports System.Threading.Thread
Imports System
Imports System.Net, System.Text, System.Text.Encoding, System.Net.Sockets
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Web
Imports System.Threading.Timer
Imports Microsoft.Win32
Imports System.ServiceProcess
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports System.Management



Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each call rewrites telbeZas_Setup.xml completely, so a setting that is not written here
    ''' disappears from the file. Several attribute names differ from their control names
    ''' (SechszehnZuNeun gives SzuN, iQM_Server gives DashAgent, Sprache gives Language, Myk gives
    ''' CursorBrail, PathmyPBX gives AppPfad). Element and attribute spellings such as
    ''' Comunications, EneablEmyWQ and AutoLounch must stay exactly as they are, because anything
    ''' that reads the file by name stops finding a renamed one.
    ''' </summary>
    Public Sub setup_speichern()

        Try
            Dim myUnicodeEncoding As New UnicodeEncoding()
            ' Giving XmlTextWriter a file path creates the file or truncates an existing one.
            ' UnicodeEncoding makes the output UTF-16, and WriteStartDocument declares that
            ' encoding in the XML header. If the path cannot be opened, the exception goes
            ' straight to the Catch and none of the later steps run.
            Dim myXmlTextWriter As XmlTextWriter = New XmlTextWriter(Form1.Pfad + "telbeZas_Setup.xml", myUnicodeEncoding)
            With myXmlTextWriter
                '**********************************************************
                .Formatting = Formatting.Indented
                ' Formatting.Indented puts each element on its own line, indented four indent
                ' characters per level (spaces by default). Attributes stay on their element's
                ' line, so each section comes out as one long line.
                .Indentation = 4
                ' <Setup>
                .WriteStartDocument()
                ' The Setup root is never ended with WriteEndElement. The Close call after
                ' Multimedia closes it along with the document.
                .WriteStartElement("Setup")
                '-----------------------------------------------------
                ' <Comunications>
                .WriteStartElement("Comunications")
                ' Text box contents are written exactly as typed, with no check. XmlTextWriter
                ' escapes ampersands, angle brackets and quotes inside attribute values, so such
                ' characters do not break the file.
                .WriteAttributeString("CN", Konfig.CN.Text)
                .WriteAttributeString("ServerTCPIP", Konfig.iSSIPadr.Text)
                .WriteAttributeString("ServerPort", Konfig.iSSPort.Text)
                .WriteAttributeString("MServerTCPIP", Konfig.MiSSIPadr.Text)
                .WriteAttributeString("MServerPort", Konfig.MiSSPort.Text)
                '19.11.12
                If Konfig.LocalKonf.Checked = True Then
                    ' Every check box uses this mapping: Checked True gives "ON" and anything else
                    ' gives "OFF". The attribute is therefore always present and holds one of just
                    ' those two values.
                    .WriteAttributeString("LocalKonf", "ON")
                Else
                    .WriteAttributeString("LocalKonf", "OFF")
                End If
                .WriteAttributeString("IPadapter", Konfig.OwnTCP.Text)
                .WriteAttributeString("IpPhoneAdr", Konfig.IpPhoneAdr.Text)
                If Konfig.LogOther.Checked = True Then
                    .WriteAttributeString("LogOther", "ON")
                Else
                    .WriteAttributeString("LogOther", "OFF")
                End If
                If Konfig.SwapDD.Checked = True Then
                    .WriteAttributeString("SwapDD", "ON")
                Else
                    .WriteAttributeString("SwapDD", "OFF")
                End If
                ' This line uses the same ON/OFF mapping as the surrounding If blocks, written
                ' with the If operator. Just below it, iQMpassword is stored as AESver's result,
                ' not as the typed text.
                .WriteAttributeString("MSwapDD", If(Konfig.MSwapDD.Checked, "ON", "OFF"))
                'iqm password
                '--------------
                .WriteAttributeString("iQMpassword", AESver(Konfig.iQMpassword.Text))
                'password---------
                .WriteEndElement()
                '-----------------------------------------------------
                ' <Aktivity>
                .WriteStartElement("Aktivity")
                ' Interval and timeout values are stored as raw text. No number check is made, so
                ' something like "abc" is saved unchanged.
                .WriteAttributeString("Aktivity_Intervall", Konfig.SekInt.Text)
                .WriteAttributeString("NoAnswer_Intervall", Konfig.NoAnswer.Text)
                If Konfig.AutoStart.Checked = True Then
                    .WriteAttributeString("Autostart", "ON")
                Else
                    .WriteAttributeString("Autostart", "OFF")
                End If
                If Konfig.Autostop.Checked = True Then
                    .WriteAttributeString("Autostop", "ON")
                Else
                    .WriteAttributeString("Autostop", "OFF")
                End If
                If Konfig.CFUClear.Checked = True Then
                    .WriteAttributeString("CFUClear", "ON")
                Else
                    .WriteAttributeString("CFUClear", "OFF")
                End If
                If Konfig.CFUonly.Checked = True Then
                    .WriteAttributeString("CFUonly", "ON")
                Else
                    .WriteAttributeString("CFUonly", "OFF")
                End If
                ' LTrim(RTrim(...)) removes leading and trailing spaces, so "  0815 " is stored as
                ' "0815". These functions remove only space characters, not tabs.
                .WriteAttributeString("CFUDestination", LTrim(RTrim(Konfig.CFUDestination.Text)))
                .WriteAttributeString("ManualPause", Konfig.ManPause.Text)

                ' AutoPStart and AutoPStop are also written under Layout, with the same attribute
                ' names. Both elements therefore carry identical values after any save.
                .WriteAttributeString("AutoPauseStart", Konfig.AutoPStart.Text)
                .WriteAttributeString("AutoPauseStop", Konfig.AutoPStop.Text)


                If Konfig.ShowCD.Checked = True Then
                    .WriteAttributeString("ShowCD", "ON")
                Else
                    .WriteAttributeString("ShowCD", "OFF")
                End If
                If Konfig.AutoPFlag.Checked = True Then
                    .WriteAttributeString("AutoPauseFlag", "ON")
                Else
                    .WriteAttributeString("AutoPauseFlag", "OFF")
                End If
                If Konfig.OutNR.Checked = True Then
                    .WriteAttributeString("OutNR", "ON")
                Else
                    .WriteAttributeString("OutNR", "OFF")
                End If
                If Konfig.InNR.Checked = True Then
                    .WriteAttributeString("InNR", "ON")
                Else
                    .WriteAttributeString("InNR", "OFF")
                End If
                If Konfig.LouchemyPBX.Checked = True Then
                    .WriteAttributeString("LouchemyPBX", "ON")
                Else
                    .WriteAttributeString("LouchemyPBX", "OFF")
                End If
                If Konfig.StartAuto.Checked = True Then
                    .WriteAttributeString("StartAuto", "ON")
                Else
                    .WriteAttributeString("StartAuto", "OFF")
                End If
                If Konfig.AgenAutoMan2wq.Checked = True Then
                    .WriteAttributeString("AgenAutoMan2wq", "ON")
                Else
                    .WriteAttributeString("AgenAutoMan2wq", "OFF")
                End If
                If Konfig.Manual2WQ.Checked = True Then
                    .WriteAttributeString("Manual2WQ", "ON")
                Else
                    .WriteAttributeString("Manual2WQ", "OFF")
                End If
                ' pmyPBX is saved as plain text and closes the Aktivity element's attribute list.
                .WriteAttributeString("pmyPBX", Konfig.pmyPBX.Text)
                .WriteEndElement()
                '-----------------------------------------------------
                ' <Dashboard>
                .WriteStartElement("Dashboard")
                If Konfig.SupVis.Checked = True Then
                    .WriteAttributeString("SupVis", "ON")
                Else
                    .WriteAttributeString("SupVis", "OFF")
                End If
                If Konfig.ShowStat.Checked = True Then
                    .WriteAttributeString("ShowStat", "ON")
                Else
                    .WriteAttributeString("ShowStat", "OFF")
                End If
                If Konfig.DashON.Checked = True Then
                    .WriteAttributeString("Dashboard", "ON")
                Else
                    .WriteAttributeString("Dashboard", "OFF")
                End If
                If Konfig.ShowAV.Checked = True Then
                    .WriteAttributeString("ShowAgentView", "ON")
                Else
                    .WriteAttributeString("ShowAgentView", "OFF")
                End If
                If Konfig.StopIQM.Checked = True Then
                    .WriteAttributeString("StopIQM", "ON")
                Else
                    .WriteAttributeString("StopIQM", "OFF")
                End If
                If Konfig.AutoMailS.Checked = True Then
                    .WriteAttributeString("AutoMailS", "ON")
                Else
                    .WriteAttributeString("AutoMailS", "OFF")
                End If
                If Konfig.MailStat.Checked = True Then
                    .WriteAttributeString("MailStat", "ON")
                Else
                    .WriteAttributeString("MailStat", "OFF")
                End If
                If Konfig.SechszehnZuNeun.Checked = True Then
                    .WriteAttributeString("SzuN", "ON")
                Else
                    .WriteAttributeString("SzuN", "OFF")
                End If
                .WriteAttributeString("DashCalls", Konfig.DashCalls.Text)
                .WriteAttributeString("DashTime", Konfig.DashTime.Text)

                '10.3.10
                'dashboard agent
                If Konfig.iQM_Server.Checked = True Then
                    ' DashAgent holds AESver("ON") or AESver("OFF") rather than plain ON/OFF,
                    ' unlike the other flags. Its state comes from the iQM_Server check box.
                    .WriteAttributeString("DashAgent", AESver("ON"))
                Else
                    .WriteAttributeString("DashAgent", AESver("OFF"))
                End If
                ' WaveFile is stored as the path text in the box, with no trimming.
                .WriteAttributeString("WaveFile", Konfig.WaveFile.Text)
                .WriteEndElement()
                '-----------------------------------------------------
                ' <Layout>
                .WriteStartElement("Layout")
                If Konfig.AlwaysFG.Checked = True Then
                    .WriteAttributeString("AlwaysFG", "ON")
                Else
                    .WriteAttributeString("AlwaysFG", "OFF")
                End If
                If Konfig.Docking.Checked = True Then
                    .WriteAttributeString("Docking", "ON")
                Else
                    .WriteAttributeString("Docking", "OFF")
                End If
                If Konfig.AlarmPop.Checked = True Then
                    .WriteAttributeString("PopIfAlarm", "ON")
                Else
                    .WriteAttributeString("PopIfAlarm", "OFF")
                End If
                If Konfig.KeyBON.Checked = True Then
                    .WriteAttributeString("PCKeyboard", "ON")
                Else
                    .WriteAttributeString("PCKeyboard", "OFF")
                End If
                If Konfig.SeeCalls.Checked = True Then
                    .WriteAttributeString("SeeCalls", "ON")
                Else
                    .WriteAttributeString("SeeCalls", "OFF")
                End If
                If Konfig.ColorAgent.Checked = True Then
                    .WriteAttributeString("ColorAgent", "ON")
                Else
                    .WriteAttributeString("ColorAgent", "OFF")
                End If
                If Konfig.Dark.Checked = True Then
                    .WriteAttributeString("Dark", "ON")
                Else
                    .WriteAttributeString("Dark", "OFF")
                End If
                If Konfig.NurIchKlein.Checked = True Then
                    .WriteAttributeString("NurIchKlein", "ON")
                Else
                    .WriteAttributeString("NurIchKlein", "OFF")
                End If
                If Konfig.Speeddial.Checked = True Then
                    .WriteAttributeString("Speeddial", "ON")
                Else
                    .WriteAttributeString("Speeddial", "OFF")
                End If
                If Konfig.PublicSD.Checked = True Then
                    .WriteAttributeString("PublicSD", "ON")
                Else
                    .WriteAttributeString("PublicSD", "OFF")
                End If
                If Konfig.SDforeground.Checked = True Then
                    .WriteAttributeString("SDforeground", "ON")
                Else
                    .WriteAttributeString("SDforeground", "OFF")
                End If
                'hide agents
                If Konfig.HideAgents.Checked = True Then
                    .WriteAttributeString("HideAgents", "ON")
                Else
                    .WriteAttributeString("HideAgents", "OFF")
                End If
                If Konfig.SetupT2S.Checked = True Then
                    .WriteAttributeString("SetupT2S", "ON")
                Else
                    .WriteAttributeString("SetupT2S", "OFF")
                End If
                ' SignSynch is trimmed of surrounding spaces in the same way as CFUDestination.
                .WriteAttributeString("SignSynch", LTrim(RTrim(Konfig.SignSynch.Text)))
                .WriteAttributeString("SpeedPath", Konfig.SpeedPath.Text)
                ' These repeat the Aktivity element's AutoPauseStart and AutoPauseStop values
                ' inside Layout.
                .WriteAttributeString("AutoPauseStart", Konfig.AutoPStart.Text)
                .WriteAttributeString("AutoPauseStop", Konfig.AutoPStop.Text)

                If Konfig.NoteLab.Checked = True Then
                    .WriteAttributeString("NoteLab", "ON")
                Else
                    .WriteAttributeString("NoteLab", "OFF")
                End If
                If Konfig.Skin.Checked = True Then
                    .WriteAttributeString("Skin_Hi", "ON")
                Else
                    .WriteAttributeString("Skin_Hi", "OFF")
                End If
                '2016

                If Konfig.IVRJobs.Checked = True Then
                    .WriteAttributeString("IVR", "ON")
                Else
                    .WriteAttributeString("IVR", "OFF")
                End If
                If Konfig.IVRmin.Checked = True Then
                    .WriteAttributeString("IVRmin", "ON")
                Else
                    .WriteAttributeString("IVRmin", "OFF")
                End If
                ' There are four fixed IVR slots, each with a name and a path, all trimmed of
                ' surrounding spaces. An empty box still writes its attribute, holding an empty
                ' string.
                .WriteAttributeString("IVRname1", LTrim(RTrim(Konfig.IVRname1.Text)))
                .WriteAttributeString("IVRname2", LTrim(RTrim(Konfig.IVRname2.Text)))
                .WriteAttributeString("IVRname3", LTrim(RTrim(Konfig.IVRname3.Text)))
                .WriteAttributeString("IVRname4", LTrim(RTrim(Konfig.IVRname4.Text)))
                .WriteAttributeString("IVRpath1", LTrim(RTrim(Konfig.IVRpath1.Text)))
                .WriteAttributeString("IVRpath2", LTrim(RTrim(Konfig.IVRpath2.Text)))
                .WriteAttributeString("IVRpath3", LTrim(RTrim(Konfig.IVRpath3.Text)))
                .WriteAttributeString("IVRpath4", LTrim(RTrim(Konfig.IVRpath4.Text)))
                '/2016

                '10.4.13
                If Konfig.HideUnreg.Checked = True Then
                    .WriteAttributeString("HideUnreg", "ON")
                Else
                    .WriteAttributeString("HideUnreg", "OFF")
                End If
                ' Language takes the Sprache box text. Password is stored as AESver's result, and
                ' RRSchW takes the RRWert text.
                .WriteAttributeString("Language", Konfig.Sprache.Text)
                .WriteAttributeString("Password", AESver(Konfig.Password.Text))
                .WriteAttributeString("RRSchW", Konfig.RRWert.Text)
                If Konfig.NoAbbandone.Checked = True Then
                    .WriteAttributeString("NoAbbandone", "ON")
                Else
                    .WriteAttributeString("NoAbbandone", "OFF")
                End If
                If Konfig.ShowWRtimer.Checked = True Then
                    .WriteAttributeString("ShowWRtimer", "ON")
                Else
                    .WriteAttributeString("ShowWRtimer", "OFF")
                End If
                If Konfig.ExtWupTime.Checked = True Then
                    .WriteAttributeString("ExtWupTime", "ON")
                Else
                    .WriteAttributeString("ExtWupTime", "OFF")
                End If
                If Konfig.StayOFFline.Checked = True Then
                    .WriteAttributeString("StayOFFline", "ON")
                Else
                    .WriteAttributeString("StayOFFline", "OFF")
                End If
                .WriteAttributeString("MyURL", Konfig.Help_Url.Text)
                If Konfig.Braille.Checked = True Then
                    .WriteAttributeString("Braille", "ON")
                Else
                    .WriteAttributeString("Braille", "OFF")
                End If
                ' CursorBrail is written from the Myk control's text.
                .WriteAttributeString("CursorBrail", Konfig.Myk.Text)
                If Konfig.WQFrame.Checked = True Then
                    .WriteAttributeString("WQFrame", "ON")
                Else
                    .WriteAttributeString("WQFrame", "OFF")
                End If
                '1.2.21
                If Konfig.NoTS.Checked = True Then
                    .WriteAttributeString("NoTS", "ON")
                Else
                    .WriteAttributeString("NoTS", "OFF")
                End If
                '1.0.9.523
                .WriteAttributeString("idle_Forecolor", idle_forecolor)
                ' These colour values come from fields of this class, not from Konfig, so they are
                ' saved as they currently stand.
                .WriteAttributeString("busy_Forecolor", busy_forecolor)
                .WriteAttributeString("ring_Forecolor", ring_forecolor)
                .WriteAttributeString("pres_Forecolor", pres_forecolor)
                .WriteAttributeString("group_Forecolor", group_forecolor)
                .WriteAttributeString("idle_BGD", idle_BGD)
                '/1.0.9.523
                .WriteEndElement()
                '-----------------------------------------------------
                ' <SndWQ>
                .WriteStartElement("SndWQ")
                If Konfig.Hide2WQ.Checked = True Then
                    .WriteAttributeString("Hide2WQ", "ON")
                Else
                    .WriteAttributeString("Hide2WQ", "OFF")
                End If
                If Konfig.Hide2Avatar.Checked = True Then
                    .WriteAttributeString("Hide2Avatar", "ON")
                Else
                    .WriteAttributeString("Hide2Avatar", "OFF")
                End If
                If Konfig.Hide2AGNT.Checked = True Then
                    .WriteAttributeString("Hide2AGNT", "ON")
                Else
                    .WriteAttributeString("Hide2AGNT", "OFF")
                End If
                If Konfig.ENCmyWQ.Checked = True Then
                    ' ENCmyWQ and ENC2WQ are saved under the names EneablEmyWQ and EneablE2WQ.
                    .WriteAttributeString("EneablEmyWQ", "ON")
                Else
                    .WriteAttributeString("EneablEmyWQ", "OFF")
                End If
                If Konfig.ENC2WQ.Checked = True Then
                    .WriteAttributeString("EneablE2WQ", "ON")
                Else
                    .WriteAttributeString("EneablE2WQ", "OFF")
                End If
                ' The call counts come from NCmyWQ and NC2WQ as raw text.
                .WriteAttributeString("NrCallsmyWQ", Konfig.NCmyWQ.Text)
                .WriteAttributeString("NrCalls2WQ", Konfig.NC2WQ.Text)
                '20.5.10
                .WriteAttributeString("DynaAgent", Konfig.DynaAgent.Text)
                .WriteAttributeString("DynaAgent2", Konfig.DynaAgent2.Text)
                If Konfig.PriomyWQ.Checked = True Then
                    ' The PriomyWQ check box is saved as ZWQPrio.
                    .WriteAttributeString("ZWQPrio", "ON")
                Else
                    .WriteAttributeString("ZWQPrio", "OFF")
                End If

                .WriteEndElement()
                '-----------------------------------------------------
                ' <Louncher>
                .WriteStartElement("Louncher")
                ' The Louncher element starts with the PathmyPBX text saved as AppPfad. The
                ' ShowmyPBX flag follows as ShApp.
                .WriteAttributeString("AppPfad", Konfig.PathmyPBX.Text)
                If Konfig.ShowmyPBX.Checked = True Then
                    .WriteAttributeString("ShApp", "ON")
                Else
                    .WriteAttributeString("ShApp", "OFF")
                End If
                If Konfig.AutoLaunch.Checked = True Then
                    .WriteAttributeString("AutoLounch", "ON")
                Else
                    .WriteAttributeString("AutoLounch", "OFF")
                End If
                If Konfig.AddCN.Checked = True Then
                    .WriteAttributeString("AddCN", "ON")
                Else
                    .WriteAttributeString("AddCN", "OFF")
                End If
                If Konfig.LaunDBG.Checked = True Then
                    .WriteAttributeString("LaunDBG", "ON")
                Else
                    .WriteAttributeString("LaunDBG", "OFF")
                End If
                If Konfig.BlockMC.Checked = True Then
                    .WriteAttributeString("BlockMC", "ON")
                Else
                    .WriteAttributeString("BlockMC", "OFF")
                End If
                If Konfig.AddasArgument.Checked = True Then
                    .WriteAttributeString("AddasArgument", "ON")
                Else
                    .WriteAttributeString("AddasArgument", "OFF")
                End If
                If Konfig.Addinstring.Checked = True Then
                    .WriteAttributeString("Addinstring", "ON")
                Else
                    .WriteAttributeString("Addinstring", "OFF")
                End If
                If Konfig.OutConn.Checked = True Then
                    .WriteAttributeString("OutConn", "ON")
                Else
                    .WriteAttributeString("OutConn", "OFF")
                End If
                If Konfig.OutbConn.Checked = True Then
                    .WriteAttributeString("OutbConn", "ON")
                Else
                    .WriteAttributeString("OutbConn", "OFF")
                End If
                .WriteAttributeString("Instring", Konfig.Instring.Text)
                ' PhonePW is written as the plain text of its box. Only Password, iQMpassword and
                ' DashAgent pass through AESver.
                .WriteAttributeString("PhonePW", Konfig.PhonePW.Text)

                '23.6.11
                If Konfig.WriteLouncheFile.Checked = True Then
                    .WriteAttributeString("WriteLouncheFile", "ON")
                Else
                    .WriteAttributeString("WriteLouncheFile", "OFF")
                End If

                .WriteEndElement()
                '-----------------------------------------------------
                ' <Multimedia>
                .WriteStartElement("Multimedia")
                If Konfig.MMgrab.Checked = True Then
                    .WriteAttributeString("MMgrab", "ON")
                Else
                    .WriteAttributeString("MMgrab", "OFF")
                End If
                ' The four trigger boxes are stored as plain text, in order 1 to 4.
                .WriteAttributeString("Triggerbox1", Konfig.Triggerbox1.Text)
                .WriteAttributeString("Triggerbox2", Konfig.Triggerbox2.Text)
                .WriteAttributeString("Triggerbox3", Konfig.Triggerbox3.Text)
                .WriteAttributeString("Triggerbox4", Konfig.Triggerbox4.Text)

                .WriteEndElement()
                '-----------------------------------------------------
                ' </Setup>
                .Close()
                '  23.5.17
                BCconf.StartPosition = FormStartPosition.Manual
                ' Setting StartPosition to Manual makes BCconf open at its Location the next time
                ' it is shown. Its position is written only when X is not -32000; otherwise the
                ' previous iQMConfview.txt stays as it was. If FileOpen fails, for example because
                ' number 88 is already in use, the Catch runs after the XML has already been
                ' saved.
                If BCconf.Location.X <> -32000 Then
                    ' OpenMode.Output truncates the file. The two PrintLine calls write X on the
                    ' first line and Y on the second, so whatever reads it must take them in that
                    ' order.
                    FileOpen(88, Pfad + "iQMConfview.txt", OpenMode.Output)
                    PrintLine(88, BCconf.Location.X)
                    PrintLine(88, BCconf.Location.Y)
                    FileClose(88)
                End If
                ' RRliste is set to Manual start position without saving its coordinates here.
                ' Once End With is passed, setup_lesen runs, but only when every earlier step
                ' succeeded.
                RRliste.StartPosition = FormStartPosition.Manual
            End With
            'SAVE ok
            'end 23.5.17---------------------------------------------------------!
            setup_lesen()

        Catch exp As Exception
            ' Inside a Catch, the Err object reflects the caught exception, so Err.Number is
            ' normally nonzero. A line is then appended with the current time and that number.
            ' Append mode keeps earlier entries. If the log file itself cannot be opened, that
            ' exception leaves this handler and reaches the caller.
            If Err.Number <> 0 Then
                FileOpen(99, Pfad + "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <error in Saving Setup")
                FileClose(99)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Saves this form's own screen position to telbeZaPos.txt as two lines, X then Y, using the
    ''' same format as the BCconf position file.
    ''' </summary>
    Public Sub MePosSpeichern()

        Try
            ' When X is -32000, nothing is written, and the last stored position in the file stays
            ' valid.
            If Location.X <> -32000 Then
                ' File number 71 is closed first, so FileOpen does not fail because that number is
                ' still open from an earlier use.
                FileClose(71)
                FileOpen(71, Pfad + "telbeZaPos.txt", OpenMode.Output)
                PrintLine(71, Location.X)
                PrintLine(71, Location.Y)
                FileClose(71)
            End If

        Catch exc As Exception
            ' Unlike setup_speichern, this handler logs every exception without checking
            ' Err.Number. It labels the line Error rather than Warning.
            FileOpen(99, Pfad + "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " <in Save own position> ")
            FileClose(99)
        End Try
    End Sub


End Class
