' The dashboard against the stand-in queue server: live figures, statistics of a day, week and
' month, the statistics mail, the supervisor view and the admin tab. The program runs as
' "Agent Smith" (ext 201, in Sales and Support of example-data.txt), under the day-first locale the
' README's test command sets.
Public Class DashTests
    Implements IDisposable

    Private ReadOnly s As New Server()
    Private ReadOnly ordner As String = Path.Combine(Path.GetTempPath(), "telbeZa-srv-" & s.Port) & Path.DirectorySeparatorChar

    Private Function Start(Optional dash As String = "") As telbeZa.DashBoard
        Dim p = Ui.NeuerOrdner()
        File.WriteAllText(p & "telbeZas_Setup.xml", "<Setup><Comunications CN=""Agent Smith"" ServerTCPIP=""127.0.0.1"" ServerPort=""" & s.Port &
            """ /><Aktivity /><Layout /><Dashboard " & dash & " ShowAgentView=""ON"" Dashboard=""ON"" ShowStat=""ON"" MailStat=""ON"" DashCalls=""2"" /></Setup>")
        Return Oeffne()
    End Function

    ' (Re)starts the program on the current folder, with new windows.
    Private Function Oeffne() As telbeZa.DashBoard
        Ui.Neu()
        Ui.F.Form1.Show()
        Assert.True(Ui.Warte(Function() Ui.F.Form1.ANameisInList))
        ' a week or a month is fetched one day per AkTimer tick: faster here
        Ui.F.Form1.AkTimer.Interval = 200
        Ui.F.DashBoard.Jobtimer.Interval = 50
        Return Ui.F.DashBoard
    End Function

    ' Waits until the statistics request went out and its answer is drawn.
    Private Shared Function Geladen(d As telbeZa.DashBoard, gesamt As String) As Boolean
        Return Ui.Warte(Function() d.OUTmessage.Text = "" And Not Ui.F.Form1.LinkBusy And Not d.ProgBar.Visible And d.PB1Gesp.Text = gesamt, 15000)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        s.Dispose()
        Ui.Warte(Function() Not Ui.F.Form1.LinkOK)
        Ui.Neu()
    End Sub

    <Fact>
    Public Sub Live_Werte_folgen_den_Anrufen()
        Dim d = Start()
        s.Tippe("call Sales 0301111111")
        s.Tippe("call Sales 0302222222")
        s.Tippe("call Sales 0303333333")
        d.TabControl1.SelectedTab = d.TabPage2  ' (mono shows the first page only after a change)
        d.TabControl1.SelectedTab = d.TabPage1
        Assert.True(Ui.Warte(Function() d.DCAca.Text = "3" And d.DCAPB.Value = 2 And d.DCAthov.Visible))
        Assert.Equal("2", d.AgLog.Text)
        Assert.Equal("4", d.DAGmax.Text)
        Assert.Equal("2", d.DAGl.Text)
        Assert.Equal({"000003", "00000"}, {d.AHxxxx.Text, d.AH07yyyy.Text})
        s.Tippe("answer 201")
        s.Tippe("hangup 0303333333")
        Assert.True(Ui.Warte(Function() d.DCAca.Text = "1" And d.DAGca.Text = "1" And Not d.DCAthov.Visible And d.AH07yyyy.Text = "00001"))
        ' talking is not wrap-up; the end of the call is
        Assert.Equal("0", d.DAGp.Text)
        s.Tippe("end 201")
        Assert.True(Ui.Warte(Function() d.DAGp.Text = "1" And d.DAGca.Text = "1"))
    End Sub

    <Fact>
    Public Sub Statistik_heute_je_Viertelstunde_mit_Jobknopf()
        Dim d = Start()
        s.Tippe("call Sales 0301111111")
        s.Tippe("call Sales 0302222222")
        s.Tippe("answer 201")
        s.Tippe("transfer 201 0800123")
        s.Tippe("hangup 0302222222")
        s.Tippe("call Sales 0303333333")
        Assert.True(Ui.Warte(Function() d.Jobtimer.Enabled And d.OUTmessage.Text = "" And Not Ui.F.Form1.LinkBusy))
        d.Statistics.PerformClick()
        Assert.True(Geladen(d, "2"))
        ' the caller still waiting is neither offered, answered nor missed, so the chart's answered
        ' (offered - missed) is the answered count (the chart's averages cover 07-19 h only)
        Assert.Equal({"1", "1", "50%"}, {d.PB1beantw.Text, d.PB1missed.Text, d.PB1beP.Text})
        d.Job2.PerformClick()
        Assert.Equal(d.Job2.Tag, d.Tab2Beschr.Text)
        Assert.Equal("1", d.xDurchschn.Text)
    End Sub

    <Fact>
    Public Sub Statistik_Tag_Woche_Monat_mit_Stunden_und_ohne_Wochenende()
        ' Monday 04/03/2024 (one quarter at 20:00 outside 08-17) and Saturday 09/03/2024
        File.WriteAllText(ordner & "04_2024_03.csv", "50240304;1;10;00;10;2;8;0;300;3;1;60;30;0;2;0;40" & vbCrLf & "50240304;1;20;00;5;1;4;0;0;1;0;0;0;0;0;0;0" & vbCrLf)
        File.WriteAllText(ordner & "09_2024_03.csv", "50240309;6;11;00;7;0;7;0;70;2;0;20;10;0;0;0;0" & vbCrLf)
        Dim d = Start()
        Assert.True(Ui.Warte(Function() d.Jobtimer.Enabled And d.OUTmessage.Text = "" And Not Ui.F.Form1.LinkBusy))
        d.Statistics.PerformClick()
        Assert.True(Geladen(d, "0"))
        d.Von.Text = "08"
        d.BisH.Text = "17"
        d.Ftag.Text = "04"
        d.Fmonat.Text = "03"
        d.Fjahr.Text = "2024"
        d.LoadDay.PerformClick()
        Assert.True(Geladen(d, "10"))
        d.ButWeek.PerformClick()
        Assert.True(Geladen(d, "17"))
        Assert.Equal("04/03/2024 - 10/03/2024 08:00-17:00", d.Header.Text)
        d.NOwe.Checked = True
        d.ButWeek.PerformClick()
        Assert.True(Geladen(d, "10"))
        ' one bar a working day: Saturday's of the week before is not drawn again
        Assert.Equal(5, d.CBval1.Items.Count)
        d.ButMonth.PerformClick()
        Assert.True(Geladen(d, "10"))
        Assert.Equal(31, d.CBval1.Items.Count)
    End Sub

    <Fact>
    Public Sub Mailknopf_legt_Statistikmail_in_den_Ausgang()
        Dim d = Start()
        s.Tippe("call Sales 0301111111")
        s.Tippe("hangup 0301111111")
        Assert.True(Ui.Warte(Function() d.Jobtimer.Enabled And d.OUTmessage.Text = "" And Not Ui.F.Form1.LinkBusy))
        d.Statistics.PerformClick()
        Assert.True(Geladen(d, "1"))
        d.myMail.PerformClick()
        Assert.True(Ui.Warte(Function() File.Exists(ordner & "outbox.txt") AndAlso d.Mainlog.Items.Count > 0))
        Dim mail = File.ReadAllText(ordner & "outbox.txt")
        Assert.Contains("From: Agent Smith", mail)
        Assert.Contains(d.Label51.Text & " 1 (100%)", mail)
        ' Sunday's weekly mail (Mitternacht_Tick): sent at once and again when the week is drawn
        Ui.F.Form1.eStatSend = True
        d.WochenMail()
        Assert.True(Ui.Warte(Function() Split(File.ReadAllText(ordner & "outbox.txt"), "From: ").Length = 4, 15000))
        Assert.Contains(d.Header.Text, File.ReadAllText(ordner & "outbox.txt"))
    End Sub

    <Fact>
    Public Sub Supervisor_sieht_die_Agenten_jeder_Warteschlange()
        Dim d = Start("SupVis=""ON""")
        Assert.True(Ui.Warte(Function() d.SuV0ag.Items.Count = 2 And d.SuV1ag.Items.Count = 2))
        Assert.Equal("Support", d.SuL1lab.Text)
        Assert.Equal(0, d.SuV2ag.Items.Count)
        s.Tippe("call Support 0301111111")
        Assert.True(Ui.Warte(Function() d.SuL1cw.Text = "1" And d.SuP1bar.Value = 1))
        d.SuV1ag.Items(1).Selected = True
        Assert.Equal("203", d.Nst1.Text)
        Assert.StartsWith("lunch", d.Pstat1.Text)
    End Sub

    <Fact>
    Public Sub Admin_Knoepfe_aendern_den_Server_und_zeigen_die_Antwort()
        Dim d = Start()
        d.GoKonfig.PerformClick()
        Ui.F.Konfig.iQM_Server.Checked = True
        Ui.F.Konfig.CAS.PerformClick()
        ' the next start connects as admin and asks for the server status (4010)
        d = Oeffne()
        Assert.True(telbeZa.Form1.iQM_Admin And d.TabControl1.TabPages.Contains(d.Server1) And Ui.F.Form1.Dash.Checked)
        d.TabControl1.SelectedTab = d.Server1
        Assert.True(Ui.Warte(Function() d.UPTd.Text = "0000" And d.UPTs.Text <> "--" And d.LWP01set.Text = "20" And d.LTHWWSet.Text = "60"))
        d.THWWSet.Text = "30"
        d.THWarm.PerformClick()
        Assert.Equal("wait", d.THWarm.Text)
        Assert.True(Ui.Warte(Function() d.LTHWWSet.Text = "30" And d.THWarm.Text = "Time"))
        d.TabControl1.SelectedTab = d.TabPage2
        d.Server_ResetButt2.PerformClick()
        Assert.Equal("-------", d.AH02TC.Text)
        Assert.True(Ui.Warte(Function() d.AH02TC.Text = "0" And d.Mainlog.Items.Contains("statistics reset by Agent Smith")))
        Ui.Menue("Dash")
        Assert.False(d.Visible)
    End Sub
End Class
